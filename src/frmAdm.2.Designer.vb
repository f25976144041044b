Partial Class frmAdm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CnpjLabel As System.Windows.Forms.Label
        Dim CódigoLabel As System.Windows.Forms.Label
        Dim EnderecoLabel As System.Windows.Forms.Label
        Dim EstabelecimentonomeLabel As System.Windows.Forms.Label
        Dim ImagemLabel As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim LoginLabel As System.Windows.Forms.Label
        Dim PerfilLabel As System.Windows.Forms.Label
        Dim SenhaLabel As System.Windows.Forms.Label
        Dim TipoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblLogin = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TfuncionariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrecebermercadoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TfornecedoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Conf1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsuariosTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.TfuncionariosTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfuncionariosTableAdapter()
        Me.SistemaDataSet1 = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TfornecedoresTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfornecedoresTableAdapter()
        Me.TrecebermercadoriasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter()
        Me.ConfTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.confTableAdapter()
        Me.Conf1TableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.conf1TableAdapter()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.EstabelecimentoTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox1 = New System.Windows.Forms.TextBox()
        Me.CidadeTextBox = New System.Windows.Forms.TextBox()
        Me.CNPJTextBox1 = New System.Windows.Forms.TextBox()
        Me.NdoCaixaTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ImagemPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TfornecedoresDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TrecebermercadoriasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnestoque = New System.Windows.Forms.Button()
        Me.btnproduto = New System.Windows.Forms.Button()
        Me.btnBaixaEstoque = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnpesquisa = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.btncartao = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.btnContasR = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TfuncionariosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BindingNavigator6 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox5 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.teste = New System.Windows.Forms.Button()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.CódigoTextBox = New System.Windows.Forms.TextBox()
        Me.TipoTextBox = New System.Windows.Forms.TextBox()
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjTextBox = New System.Windows.Forms.TextBox()
        Me.SenhaTextBox = New System.Windows.Forms.TextBox()
        Me.EstabelecimentonomeTextBox = New System.Windows.Forms.TextBox()
        Me.PerfilTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        ImagemLabel = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        CnpjLabel = New System.Windows.Forms.Label()
        SenhaLabel = New System.Windows.Forms.Label()
        TipoLabel = New System.Windows.Forms.Label()
        LoginLabel = New System.Windows.Forms.Label()
        EstabelecimentonomeLabel = New System.Windows.Forms.Label()
        EnderecoLabel = New System.Windows.Forms.Label()
        CódigoLabel = New System.Windows.Forms.Label()
        PerfilLabel = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TfuncionariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TfornecedoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Conf1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.ImagemPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.TfornecedoresDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.TfuncionariosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BindingNavigator6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator6.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImagemLabel
        '
        ImagemLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        ImagemLabel.AutoSize = True
        ImagemLabel.Location = New System.Drawing.Point(649, 81)
        ImagemLabel.Name = "ImagemLabel"
        ImagemLabel.Size = New System.Drawing.Size(86, 20)
        ImagemLabel.TabIndex = 42
        ImagemLabel.Text = "Logomarca:"
        '
        'Label16
        '
        Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Label16.Location = New System.Drawing.Point(166, 316)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(88, 20)
        Label16.TabIndex = 48
        Label16.Text = "Nº do Caixa:"
        '
        'Label15
        '
        Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Label15.Location = New System.Drawing.Point(166, 259)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(47, 20)
        Label15.TabIndex = 47
        Label15.Text = "CNPJ:"
        '
        'Label14
        '
        Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Label14.Location = New System.Drawing.Point(165, 199)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(58, 20)
        Label14.TabIndex = 46
        Label14.Text = "Cidade:"
        '
        'Label13
        '
        Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Label13.Location = New System.Drawing.Point(165, 141)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(75, 20)
        Label13.TabIndex = 45
        Label13.Text = "Endereco:"
        '
        'Label12
        '
        Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Label12.Location = New System.Drawing.Point(165, 81)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(185, 20)
        Label12.TabIndex = 44
        Label12.Text = "Nome do Estabelecimento:"
        '
        'CnpjLabel
        '
        CnpjLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        CnpjLabel.AutoSize = True
        CnpjLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CnpjLabel.Location = New System.Drawing.Point(146, 284)
        CnpjLabel.Name = "CnpjLabel"
        CnpjLabel.Size = New System.Drawing.Size(181, 20)
        CnpjLabel.TabIndex = 38
        CnpjLabel.Text = "CNPJ do Estabelecimento:"
        CnpjLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SenhaLabel
        '
        SenhaLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        SenhaLabel.AutoSize = True
        SenhaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        SenhaLabel.Location = New System.Drawing.Point(199, 177)
        SenhaLabel.Name = "SenhaLabel"
        SenhaLabel.Size = New System.Drawing.Size(128, 20)
        SenhaLabel.TabIndex = 32
        SenhaLabel.Text = "Senha do Usuário:"
        SenhaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TipoLabel
        '
        TipoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        TipoLabel.AutoSize = True
        TipoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TipoLabel.Location = New System.Drawing.Point(153, 320)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(174, 20)
        TipoLabel.TabIndex = 40
        TipoLabel.Text = "Tipo do Estabelecimento:"
        TipoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LoginLabel
        '
        LoginLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        LoginLabel.AutoSize = True
        LoginLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        LoginLabel.Location = New System.Drawing.Point(204, 142)
        LoginLabel.Name = "LoginLabel"
        LoginLabel.Size = New System.Drawing.Size(123, 20)
        LoginLabel.TabIndex = 30
        LoginLabel.Text = "Login do Usuário:"
        LoginLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EstabelecimentonomeLabel
        '
        EstabelecimentonomeLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        EstabelecimentonomeLabel.AutoSize = True
        EstabelecimentonomeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EstabelecimentonomeLabel.Location = New System.Drawing.Point(72, 247)
        EstabelecimentonomeLabel.Name = "EstabelecimentonomeLabel"
        EstabelecimentonomeLabel.Size = New System.Drawing.Size(255, 20)
        EstabelecimentonomeLabel.TabIndex = 36
        EstabelecimentonomeLabel.Text = "Nome do Estabelecimento Comercial:"
        EstabelecimentonomeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EnderecoLabel
        '
        EnderecoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EnderecoLabel.Location = New System.Drawing.Point(118, 358)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(209, 20)
        EnderecoLabel.TabIndex = 42
        EnderecoLabel.Text = "Endereço do Estabelecimento:"
        EnderecoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        AddHandler EnderecoLabel.Click, AddressOf Me.EnderecoLabel_Click
        '
        'CódigoLabel
        '
        CódigoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        CódigoLabel.AutoSize = True
        CódigoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CódigoLabel.Location = New System.Drawing.Point(269, 106)
        CódigoLabel.Name = "CódigoLabel"
        CódigoLabel.Size = New System.Drawing.Size(58, 20)
        CódigoLabel.TabIndex = 28
        CódigoLabel.Text = "Código:"
        CódigoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PerfilLabel
        '
        PerfilLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        PerfilLabel.AutoSize = True
        PerfilLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        PerfilLabel.Location = New System.Drawing.Point(228, 213)
        PerfilLabel.Name = "PerfilLabel"
        PerfilLabel.Size = New System.Drawing.Size(99, 20)
        PerfilLabel.TabIndex = 65
        PerfilLabel.Text = "Tipo do Perfil:"
        PerfilLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(93, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(331, 20)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Zenretor Informática - Sistema de Gerenciamento"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Franklin Gothic Demi", 28.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(89, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(469, 44)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Sistema de Gerenciamento"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblLogin})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip1.Location = New System.Drawing.Point(948, 76)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(62, 25)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 26
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblLogin
        '
        Me.lblLogin.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(45, 20)
        Me.lblLogin.Spring = True
        Me.lblLogin.Text = "Login"
        Me.lblLogin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(193, 586)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(614, 22)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "© Desenvolvido por Zenretor Informática | Sistema de Gerenciamento | Direitos Rese" & _
            "rvados"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(994, 622)
        Me.ShapeContainer1.TabIndex = 102
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -20
        Me.LineShape1.X2 = 1016
        Me.LineShape1.Y1 = 71
        Me.LineShape1.Y2 = 71
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "usuarios"
        Me.UsuariosBindingSource.DataSource = Me.SistemaDataSet
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TfuncionariosBindingSource
        '
        Me.TfuncionariosBindingSource.DataMember = "tfuncionarios"
        Me.TfuncionariosBindingSource.DataSource = Me.SistemaDataSet
        '
        'TrecebermercadoriasBindingSource
        '
        Me.TrecebermercadoriasBindingSource.DataMember = "trecebermercadorias"
        Me.TrecebermercadoriasBindingSource.DataSource = Me.SistemaDataSet
        '
        'TfornecedoresBindingSource
        '
        Me.TfornecedoresBindingSource.DataMember = "tfornecedores"
        Me.TfornecedoresBindingSource.DataSource = Me.SistemaDataSet
        '
        'Conf1BindingSource
        '
        Me.Conf1BindingSource.DataMember = "conf1"
        Me.Conf1BindingSource.DataSource = Me.SistemaDataSet
        '
        'ConfBindingSource
        '
        Me.ConfBindingSource.DataMember = "conf"
        Me.ConfBindingSource.DataSource = Me.SistemaDataSet
        '
        'UsuariosTableAdapter
        '
        Me.UsuariosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.bancoTableAdapter = Nothing
        Me.TableAdapterManager.conf1TableAdapter = Nothing
        Me.TableAdapterManager.confTableAdapter = Nothing
        Me.TableAdapterManager.Despesas_AnuaisTableAdapter = Nothing
        Me.TableAdapterManager.Erros_ao_colarTableAdapter = Nothing
        Me.TableAdapterManager.talivioSangriaTableAdapter = Nothing
        Me.TableAdapterManager.tcartaoTableAdapter = Nothing
        Me.TableAdapterManager.tcontas1TableAdapter = Nothing
        Me.TableAdapterManager.tcontasTableAdapter = Nothing
        Me.TableAdapterManager.testoqueTableAdapter = Nothing
        Me.TableAdapterManager.tfornecedoresTableAdapter = Nothing
        Me.TableAdapterManager.tfuncionariosTableAdapter = Nothing
        Me.TableAdapterManager.titensdavendaTableAdapter = Nothing
        Me.TableAdapterManager.tprodutosTableAdapter = Nothing
        Me.TableAdapterManager.trecebermercadoriasTableAdapter = Nothing
        Me.TableAdapterManager.tvendas2TableAdapter = Nothing
        Me.TableAdapterManager.tvendasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usuariosTableAdapter = Me.UsuariosTableAdapter
        '
        'TfuncionariosTableAdapter
        '
        Me.TfuncionariosTableAdapter.ClearBeforeFill = True
        '
        'SistemaDataSet1
        '
        Me.SistemaDataSet1.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TfornecedoresTableAdapter
        '
        Me.TfornecedoresTableAdapter.ClearBeforeFill = True
        '
        'TrecebermercadoriasTableAdapter
        '
        Me.TrecebermercadoriasTableAdapter.ClearBeforeFill = True
        '
        'ConfTableAdapter
        '
        Me.ConfTableAdapter.ClearBeforeFill = True
        '
        'Conf1TableAdapter
        '
        Me.Conf1TableAdapter.ClearBeforeFill = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Franklin Gothic Book", 8.0!)
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(411, 605)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(176, 15)
        Me.LinkLabel2.TabIndex = 104
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Sobre o Sistema de Gerenciamento"
        '
        'TabPage9
        '
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage9.Controls.Add(Me.Button18)
        Me.TabPage9.Controls.Add(Me.Label17)
        Me.TabPage9.Controls.Add(Me.MaskedTextBox1)
        Me.TabPage9.Controls.Add(Me.EstabelecimentoTextBox)
        Me.TabPage9.Controls.Add(Me.EnderecoTextBox1)
        Me.TabPage9.Controls.Add(Me.CidadeTextBox)
        Me.TabPage9.Controls.Add(Me.CNPJTextBox1)
        Me.TabPage9.Controls.Add(Me.NdoCaixaTextBox1)
        Me.TabPage9.Controls.Add(Label12)
        Me.TabPage9.Controls.Add(Label13)
        Me.TabPage9.Controls.Add(Label14)
        Me.TabPage9.Controls.Add(Label15)
        Me.TabPage9.Controls.Add(Label16)
        Me.TabPage9.Controls.Add(ImagemLabel)
        Me.TabPage9.Controls.Add(Me.Button11)
        Me.TabPage9.Controls.Add(Me.ImagemPictureBox1)
        Me.TabPage9.Controls.Add(Me.Panel4)
        Me.TabPage9.Location = New System.Drawing.Point(4, 29)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(879, 449)
        Me.TabPage9.TabIndex = 5
        Me.TabPage9.Text = "     Configurações     "
        '
        'Button18
        '
        Me.Button18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button18.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button18.Location = New System.Drawing.Point(472, 387)
        Me.Button18.Name = "Button18"
        Me.Button18.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.Button18.Size = New System.Drawing.Size(153, 42)
        Me.Button18.TabIndex = 61
        Me.Button18.Text = "Opções de Back Up do Sistema"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 14.25!)
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(305, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(237, 24)
        Me.Label17.TabIndex = 60
        Me.Label17.Text = "Configurações Ativas no Sistema"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaskedTextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "CNPJ", True))
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.MaskedTextBox1.Location = New System.Drawing.Point(170, 282)
        Me.MaskedTextBox1.Mask = "00,000,000,0000-00"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = True
        Me.MaskedTextBox1.Size = New System.Drawing.Size(309, 25)
        Me.MaskedTextBox1.TabIndex = 59
        '
        'EstabelecimentoTextBox
        '
        Me.EstabelecimentoTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EstabelecimentoTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.EstabelecimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Estabelecimento", True))
        Me.EstabelecimentoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstabelecimentoTextBox.Location = New System.Drawing.Point(170, 104)
        Me.EstabelecimentoTextBox.Name = "EstabelecimentoTextBox"
        Me.EstabelecimentoTextBox.ReadOnly = True
        Me.EstabelecimentoTextBox.Size = New System.Drawing.Size(309, 25)
        Me.EstabelecimentoTextBox.TabIndex = 49
        '
        'EnderecoTextBox1
        '
        Me.EnderecoTextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EnderecoTextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.EnderecoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Endereco", True))
        Me.EnderecoTextBox1.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnderecoTextBox1.Location = New System.Drawing.Point(170, 164)
        Me.EnderecoTextBox1.Name = "EnderecoTextBox1"
        Me.EnderecoTextBox1.ReadOnly = True
        Me.EnderecoTextBox1.Size = New System.Drawing.Size(309, 25)
        Me.EnderecoTextBox1.TabIndex = 51
        '
        'CidadeTextBox
        '
        Me.CidadeTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CidadeTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CidadeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Cidade", True))
        Me.CidadeTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CidadeTextBox.Location = New System.Drawing.Point(170, 222)
        Me.CidadeTextBox.Name = "CidadeTextBox"
        Me.CidadeTextBox.ReadOnly = True
        Me.CidadeTextBox.Size = New System.Drawing.Size(309, 25)
        Me.CidadeTextBox.TabIndex = 53
        '
        'CNPJTextBox1
        '
        Me.CNPJTextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CNPJTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "CNPJ", True))
        Me.CNPJTextBox1.Font = New System.Drawing.Font("Franklin Gothic Medium", 5.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNPJTextBox1.Location = New System.Drawing.Point(332, 282)
        Me.CNPJTextBox1.Name = "CNPJTextBox1"
        Me.CNPJTextBox1.Size = New System.Drawing.Size(146, 15)
        Me.CNPJTextBox1.TabIndex = 55
        '
        'NdoCaixaTextBox1
        '
        Me.NdoCaixaTextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NdoCaixaTextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NdoCaixaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "NdoCaixa", True))
        Me.NdoCaixaTextBox1.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NdoCaixaTextBox1.Location = New System.Drawing.Point(170, 339)
        Me.NdoCaixaTextBox1.Name = "NdoCaixaTextBox1"
        Me.NdoCaixaTextBox1.ReadOnly = True
        Me.NdoCaixaTextBox1.Size = New System.Drawing.Size(309, 25)
        Me.NdoCaixaTextBox1.TabIndex = 57
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button11.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button11.Location = New System.Drawing.Point(296, 387)
        Me.Button11.Name = "Button11"
        Me.Button11.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.Button11.Size = New System.Drawing.Size(153, 42)
        Me.Button11.TabIndex = 33
        Me.Button11.Text = "Cadastrar Nova Configuração"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'ImagemPictureBox1
        '
        Me.ImagemPictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ImagemPictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagemPictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Conf1BindingSource, "Imagem", True))
        Me.ImagemPictureBox1.Location = New System.Drawing.Point(502, 104)
        Me.ImagemPictureBox1.Name = "ImagemPictureBox1"
        Me.ImagemPictureBox1.Size = New System.Drawing.Size(360, 260)
        Me.ImagemPictureBox1.TabIndex = 58
        Me.ImagemPictureBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Location = New System.Drawing.Point(6, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(129, 128)
        Me.Panel4.TabIndex = 22
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.TfornecedoresDataGridView)
        Me.TabPage5.Controls.Add(Me.Button7)
        Me.TabPage5.Controls.Add(Me.Button8)
        Me.TabPage5.Controls.Add(Me.Button9)
        Me.TabPage5.Controls.Add(Me.Panel10)
        Me.TabPage5.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.0!)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(879, 449)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "      Fornecedores      "
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Navy
        Me.Label21.Location = New System.Drawing.Point(305, 71)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(273, 24)
        Me.Label21.TabIndex = 93
        Me.Label21.Text = "Fornecedores / Parceiros de Negócios"
        '
        'TfornecedoresDataGridView
        '
        Me.TfornecedoresDataGridView.AllowUserToAddRows = False
        Me.TfornecedoresDataGridView.AllowUserToDeleteRows = False
        Me.TfornecedoresDataGridView.AllowUserToResizeColumns = False
        Me.TfornecedoresDataGridView.AllowUserToResizeRows = False
        Me.TfornecedoresDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.TfornecedoresDataGridView.AutoGenerateColumns = False
        Me.TfornecedoresDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.TfornecedoresDataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TfornecedoresDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TfornecedoresDataGridView.ColumnHeadersHeight = 45
        Me.TfornecedoresDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.TfornecedoresDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.TfornecedoresDataGridView.DataSource = Me.TfornecedoresBindingSource
        Me.TfornecedoresDataGridView.EnableHeadersVisualStyles = False
        Me.TfornecedoresDataGridView.Location = New System.Drawing.Point(36, 132)
        Me.TfornecedoresDataGridView.Name = "TfornecedoresDataGridView"
        Me.TfornecedoresDataGridView.ReadOnly = True
        Me.TfornecedoresDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.TfornecedoresDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.TfornecedoresDataGridView.Size = New System.Drawing.Size(805, 237)
        Me.TfornecedoresDataGridView.TabIndex = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "empresa"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Empresa"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "responsavel"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Responsável"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "telefone"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Telefone"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "segmento"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Segmento"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'Button7
        '
        Me.Button7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button7.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button7.Location = New System.Drawing.Point(367, 394)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(153, 42)
        Me.Button7.TabIndex = 88
        Me.Button7.Text = "Editar Fornecedor"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button8.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button8.Location = New System.Drawing.Point(538, 394)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(153, 42)
        Me.Button8.TabIndex = 89
        Me.Button8.Text = "Excluir Fornecedor"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button9.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button9.Location = New System.Drawing.Point(196, 394)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(153, 42)
        Me.Button9.TabIndex = 90
        Me.Button9.Text = "Cadastrar Fornecedor"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.BackgroundImage = CType(resources.GetObject("Panel10.BackgroundImage"), System.Drawing.Image)
        Me.Panel10.Location = New System.Drawing.Point(6, 2)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(129, 128)
        Me.Panel10.TabIndex = 92
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.TrecebermercadoriasDataGridView)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.btnestoque)
        Me.TabPage4.Controls.Add(Me.btnproduto)
        Me.TabPage4.Controls.Add(Me.btnBaixaEstoque)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.btnpesquisa)
        Me.TabPage4.Controls.Add(Me.Panel5)
        Me.TabPage4.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(879, 449)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "   Gerenciar Estoque   "
        '
        'Button21
        '
        Me.Button21.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button21.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button21.Location = New System.Drawing.Point(690, 397)
        Me.Button21.Name = "Button21"
        Me.Button21.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.Button21.Size = New System.Drawing.Size(153, 42)
        Me.Button21.TabIndex = 51
        Me.Button21.Text = "Imprimir Relatório de Estoque"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.TextBox8)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(120, 1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(281, 129)
        Me.GroupBox5.TabIndex = 50
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dados de Baixa de Estoque"
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox7.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(5, 93)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(270, 24)
        Me.TextBox7.TabIndex = 47
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(36, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(210, 15)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Total de Unidades em Baixas em Estoque:"
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox8.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Red
        Me.TextBox8.Location = New System.Drawing.Point(17, 37)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(247, 24)
        Me.TextBox8.TabIndex = 47
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(71, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 15)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Valor das Baixas em Estoque:"
        '
        'TrecebermercadoriasDataGridView
        '
        Me.TrecebermercadoriasDataGridView.AllowUserToAddRows = False
        Me.TrecebermercadoriasDataGridView.AllowUserToDeleteRows = False
        Me.TrecebermercadoriasDataGridView.AllowUserToResizeColumns = False
        Me.TrecebermercadoriasDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.TrecebermercadoriasDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.TrecebermercadoriasDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrecebermercadoriasDataGridView.AutoGenerateColumns = False
        Me.TrecebermercadoriasDataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TrecebermercadoriasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.TrecebermercadoriasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrecebermercadoriasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn25})
        Me.TrecebermercadoriasDataGridView.DataSource = Me.TrecebermercadoriasBindingSource
        Me.TrecebermercadoriasDataGridView.EnableHeadersVisualStyles = False
        Me.TrecebermercadoriasDataGridView.Location = New System.Drawing.Point(3, 159)
        Me.TrecebermercadoriasDataGridView.Name = "TrecebermercadoriasDataGridView"
        Me.TrecebermercadoriasDataGridView.ReadOnly = True
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.TrecebermercadoriasDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.TrecebermercadoriasDataGridView.Size = New System.Drawing.Size(873, 220)
        Me.TrecebermercadoriasDataGridView.TabIndex = 49
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "idproduto"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Id"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "nota fiscal"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Nota Fiscal"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "fornecedor"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Fornecedor"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 98
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "produtorecebido"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Produto"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 211
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "validade"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Validade"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 90
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "precocompra"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Preço Compra"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 75
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "precovenda"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Preço Venda"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 75
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Quant Compra"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 75
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "datacompra"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Data Compra"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 95
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "codbarras"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Cód Barras"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "lote"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Lote"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 70
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "quantidadevendida"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Quant Vendida"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 75
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Em Estoque"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 70
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "baixa"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Baixa"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 55
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn25.MinimumWidth = 2
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(403, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(473, 129)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados do Estoque Atual"
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox2.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox2.Location = New System.Drawing.Point(4, 37)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(226, 24)
        Me.TextBox2.TabIndex = 47
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox4.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(4, 94)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(226, 24)
        Me.TextBox4.TabIndex = 47
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox3.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(242, 93)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(226, 24)
        Me.TextBox3.TabIndex = 47
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(29, 77)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(175, 15)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Produtos Cadastrados no Estoque:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(21, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(190, 15)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Valor do Preço de Venda Em Estoque:"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(280, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 15)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Total de Unidades no Estoque:"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox1.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(242, 37)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(226, 24)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(252, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(198, 15)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "Valor do Preço de Compra Em Estoque:"
        '
        'btnestoque
        '
        Me.btnestoque.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnestoque.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnestoque.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnestoque.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnestoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnestoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnestoque.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnestoque.Location = New System.Drawing.Point(38, 397)
        Me.btnestoque.Name = "btnestoque"
        Me.btnestoque.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.btnestoque.Size = New System.Drawing.Size(153, 42)
        Me.btnestoque.TabIndex = 24
        Me.btnestoque.Text = "Recebimento de Mercadoria"
        Me.btnestoque.UseVisualStyleBackColor = False
        '
        'btnproduto
        '
        Me.btnproduto.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnproduto.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnproduto.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnproduto.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnproduto.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnproduto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnproduto.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnproduto.Location = New System.Drawing.Point(364, 397)
        Me.btnproduto.Name = "btnproduto"
        Me.btnproduto.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.btnproduto.Size = New System.Drawing.Size(153, 42)
        Me.btnproduto.TabIndex = 24
        Me.btnproduto.Text = "Alterar / Excluir Produto no Estoque"
        Me.btnproduto.UseVisualStyleBackColor = False
        '
        'btnBaixaEstoque
        '
        Me.btnBaixaEstoque.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBaixaEstoque.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnBaixaEstoque.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnBaixaEstoque.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnBaixaEstoque.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnBaixaEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBaixaEstoque.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnBaixaEstoque.Location = New System.Drawing.Point(527, 397)
        Me.btnBaixaEstoque.Name = "btnBaixaEstoque"
        Me.btnBaixaEstoque.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.btnBaixaEstoque.Size = New System.Drawing.Size(153, 42)
        Me.btnBaixaEstoque.TabIndex = 46
        Me.btnBaixaEstoque.Text = "Executar Baixa de Estoque no Sistema"
        Me.btnBaixaEstoque.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 14.25!)
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(339, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 24)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Estoque Ativo no Sistema"
        '
        'btnpesquisa
        '
        Me.btnpesquisa.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnpesquisa.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnpesquisa.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnpesquisa.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnpesquisa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnpesquisa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpesquisa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnpesquisa.Location = New System.Drawing.Point(201, 397)
        Me.btnpesquisa.Name = "btnpesquisa"
        Me.btnpesquisa.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.btnpesquisa.Size = New System.Drawing.Size(153, 42)
        Me.btnpesquisa.TabIndex = 25
        Me.btnpesquisa.Text = "Pesquisar Produto no Estoque"
        Me.btnpesquisa.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Location = New System.Drawing.Point(6, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(129, 128)
        Me.Panel5.TabIndex = 22
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(879, 449)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "        Financeiro        "
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 14.25!)
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(278, 89)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(279, 24)
        Me.Label18.TabIndex = 109
        Me.Label18.Text = "Relatórios e Gerenciamento Financeiro"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox4.Controls.Add(Me.Button17)
        Me.GroupBox4.Controls.Add(Me.Button14)
        Me.GroupBox4.Controls.Add(Me.btncartao)
        Me.GroupBox4.Location = New System.Drawing.Point(591, 172)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(274, 258)
        Me.GroupBox4.TabIndex = 108
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ações em Vendas"
        '
        'Button17
        '
        Me.Button17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button17.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button17.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button17.Location = New System.Drawing.Point(41, 175)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(188, 48)
        Me.Button17.TabIndex = 93
        Me.Button17.Text = "Demonstrativo de Saldo Entre Contas"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button14.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button14.Location = New System.Drawing.Point(41, 110)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(188, 48)
        Me.Button14.TabIndex = 92
        Me.Button14.Text = "        Gerenciar Vendas Entre            Meses e Operadores"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'btncartao
        '
        Me.btncartao.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btncartao.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btncartao.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btncartao.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btncartao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btncartao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncartao.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btncartao.Location = New System.Drawing.Point(41, 46)
        Me.btncartao.Name = "btncartao"
        Me.btncartao.Size = New System.Drawing.Size(188, 48)
        Me.btncartao.TabIndex = 91
        Me.btncartao.Text = "Gerenciar Cartões"
        Me.btncartao.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox3.Controls.Add(Me.Button20)
        Me.GroupBox3.Controls.Add(Me.Button16)
        Me.GroupBox3.Controls.Add(Me.Button13)
        Me.GroupBox3.Controls.Add(Me.btnContasR)
        Me.GroupBox3.Location = New System.Drawing.Point(303, 172)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(274, 258)
        Me.GroupBox3.TabIndex = 107
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Contas a Receber"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button20.Location = New System.Drawing.Point(44, 143)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(188, 48)
        Me.Button20.TabIndex = 95
        Me.Button20.Text = "Relatório de Contas a Receber Por Período"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button16.Location = New System.Drawing.Point(44, 203)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(188, 48)
        Me.Button16.TabIndex = 94
        Me.Button16.Text = "Manipulador Avançado de Contas a Receber"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button13.Location = New System.Drawing.Point(44, 84)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(188, 48)
        Me.Button13.TabIndex = 93
        Me.Button13.Text = "Relatório de Contas a Receber Análise de Cartões"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'btnContasR
        '
        Me.btnContasR.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnContasR.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnContasR.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnContasR.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnContasR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnContasR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnContasR.Location = New System.Drawing.Point(44, 25)
        Me.btnContasR.Name = "btnContasR"
        Me.btnContasR.Size = New System.Drawing.Size(188, 48)
        Me.btnContasR.TabIndex = 92
        Me.btnContasR.Text = "Gerenciar Contas a Receber"
        Me.btnContasR.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 172)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(274, 258)
        Me.GroupBox2.TabIndex = 106
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Contas a Pagar"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(42, 175)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(188, 48)
        Me.Button15.TabIndex = 106
        Me.Button15.Text = "Manipulador Avançado de Contas a Pagar"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button12.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button12.Location = New System.Drawing.Point(42, 46)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(188, 48)
        Me.Button12.TabIndex = 105
        Me.Button12.Text = "Gerenciar Contas a Pagar"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button10.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(42, 110)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(188, 48)
        Me.Button10.TabIndex = 104
        Me.Button10.Text = "Relatório de Contas a Pagar"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Location = New System.Drawing.Point(6, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(129, 128)
        Me.Panel3.TabIndex = 19
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.TfuncionariosDataGridView)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.25!)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(879, 449)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "       Funcionários      "
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 14.25!)
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(372, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 24)
        Me.Label10.TabIndex = 92
        Me.Label10.Text = "Dados Funcionais"
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button6.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button6.Location = New System.Drawing.Point(610, 398)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(153, 42)
        Me.Button6.TabIndex = 91
        Me.Button6.Text = "Adicionar Nota"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.Location = New System.Drawing.Point(284, 398)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(153, 42)
        Me.Button1.TabIndex = 88
        Me.Button1.Text = "Editar Dados"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button4.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button4.Location = New System.Drawing.Point(447, 398)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(153, 42)
        Me.Button4.TabIndex = 89
        Me.Button4.Text = "Excluir Funcionário"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button5.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button5.Location = New System.Drawing.Point(121, 398)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(153, 42)
        Me.Button5.TabIndex = 90
        Me.Button5.Text = "Cadastrar Funcionário"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TfuncionariosDataGridView
        '
        Me.TfuncionariosDataGridView.AllowUserToAddRows = False
        Me.TfuncionariosDataGridView.AllowUserToDeleteRows = False
        Me.TfuncionariosDataGridView.AllowUserToResizeColumns = False
        Me.TfuncionariosDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.TfuncionariosDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.TfuncionariosDataGridView.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TfuncionariosDataGridView.AutoGenerateColumns = False
        Me.TfuncionariosDataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TfuncionariosDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.TfuncionariosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TfuncionariosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.TfuncionariosDataGridView.DataSource = Me.TfuncionariosBindingSource
        Me.TfuncionariosDataGridView.EnableHeadersVisualStyles = False
        Me.TfuncionariosDataGridView.Location = New System.Drawing.Point(3, 139)
        Me.TfuncionariosDataGridView.Name = "TfuncionariosDataGridView"
        Me.TfuncionariosDataGridView.ReadOnly = True
        Me.TfuncionariosDataGridView.RowHeadersVisible = False
        Me.TfuncionariosDataGridView.RowHeadersWidth = 60
        Me.TfuncionariosDataGridView.Size = New System.Drawing.Size(876, 252)
        Me.TfuncionariosDataGridView.TabIndex = 32
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "matricula"
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn1.HeaderText = "Matrícula"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 65
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nome"
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nome do Funcionário"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 190
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "cargo"
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cargo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 118
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "endereco"
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn4.HeaderText = "Endereço"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 175
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "admissao"
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn5.HeaderText = "Data de Admissão"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 105
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "telefone"
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn6.HeaderText = "Telefone"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "salário"
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn7.HeaderText = "Salário"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Location = New System.Drawing.Point(6, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(129, 128)
        Me.Panel7.TabIndex = 19
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.Controls.Add(Me.Panel8)
        Me.TabPage1.Controls.Add(PerfilLabel)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.teste)
        Me.TabPage1.Controls.Add(Me.EnderecoTextBox)
        Me.TabPage1.Controls.Add(Me.CódigoTextBox)
        Me.TabPage1.Controls.Add(Me.TipoTextBox)
        Me.TabPage1.Controls.Add(Me.LoginTextBox)
        Me.TabPage1.Controls.Add(Me.CnpjTextBox)
        Me.TabPage1.Controls.Add(Me.SenhaTextBox)
        Me.TabPage1.Controls.Add(Me.EstabelecimentonomeTextBox)
        Me.TabPage1.Controls.Add(Me.PerfilTextBox)
        Me.TabPage1.Controls.Add(CódigoLabel)
        Me.TabPage1.Controls.Add(EnderecoLabel)
        Me.TabPage1.Controls.Add(EstabelecimentonomeLabel)
        Me.TabPage1.Controls.Add(LoginLabel)
        Me.TabPage1.Controls.Add(TipoLabel)
        Me.TabPage1.Controls.Add(SenhaLabel)
        Me.TabPage1.Controls.Add(CnpjLabel)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(879, 449)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "   Usuários do Sistema   "
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Location = New System.Drawing.Point(6, 6)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(129, 128)
        Me.Panel8.TabIndex = 89
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel2.Controls.Add(Me.BindingNavigator6)
        Me.Panel2.Location = New System.Drawing.Point(150, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(568, 50)
        Me.Panel2.TabIndex = 88
        '
        'BindingNavigator6
        '
        Me.BindingNavigator6.AddNewItem = Nothing
        Me.BindingNavigator6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BindingNavigator6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BindingNavigator6.BindingSource = Me.UsuariosBindingSource
        Me.BindingNavigator6.CountItem = Me.ToolStripLabel5
        Me.BindingNavigator6.DeleteItem = Nothing
        Me.BindingNavigator6.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator6.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator5, Me.ToolStripTextBox5, Me.ToolStripLabel5, Me.ToolStripSeparator6, Me.ToolStripButton12, Me.ToolStripButton13})
        Me.BindingNavigator6.Location = New System.Drawing.Point(-1, 6)
        Me.BindingNavigator6.MoveFirstItem = Me.ToolStripButton9
        Me.BindingNavigator6.MoveLastItem = Me.ToolStripButton13
        Me.BindingNavigator6.MoveNextItem = Me.ToolStripButton12
        Me.BindingNavigator6.MovePreviousItem = Me.ToolStripButton10
        Me.BindingNavigator6.Name = "BindingNavigator6"
        Me.BindingNavigator6.Padding = New System.Windows.Forms.Padding(3)
        Me.BindingNavigator6.PositionItem = Me.ToolStripTextBox5
        Me.BindingNavigator6.Size = New System.Drawing.Size(577, 39)
        Me.BindingNavigator6.TabIndex = 64
        Me.BindingNavigator6.Text = "BindingNavigator6"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(35, 30)
        Me.ToolStripLabel5.Text = "of {0}"
        Me.ToolStripLabel5.ToolTipText = "Total number of items"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Padding = New System.Windows.Forms.Padding(5)
        Me.ToolStripButton9.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton9.Size = New System.Drawing.Size(128, 30)
        Me.ToolStripButton9.Text = "Primeiro Registro"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton10.Size = New System.Drawing.Size(116, 30)
        Me.ToolStripButton10.Text = "Registro Anterior"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripTextBox5
        '
        Me.ToolStripTextBox5.AccessibleName = "Position"
        Me.ToolStripTextBox5.AutoSize = False
        Me.ToolStripTextBox5.Name = "ToolStripTextBox5"
        Me.ToolStripTextBox5.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox5.Text = "0"
        Me.ToolStripTextBox5.ToolTipText = "Registro Atual"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton12.Size = New System.Drawing.Size(117, 30)
        Me.ToolStripButton12.Text = "Próximo Registro"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton13.Size = New System.Drawing.Size(109, 30)
        Me.ToolStripButton13.Text = "Último Registro"
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button3.Location = New System.Drawing.Point(367, 397)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(153, 42)
        Me.Button3.TabIndex = 87
        Me.Button3.Text = "Editar Usuário"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button2.Location = New System.Drawing.Point(532, 397)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(153, 42)
        Me.Button2.TabIndex = 87
        Me.Button2.Text = "Excluir Usuário"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'teste
        '
        Me.teste.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.teste.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.teste.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.teste.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.teste.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.teste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.teste.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.teste.Location = New System.Drawing.Point(202, 397)
        Me.teste.Name = "teste"
        Me.teste.Size = New System.Drawing.Size(153, 42)
        Me.teste.TabIndex = 87
        Me.teste.Text = "Cadastrar Usuário"
        Me.teste.UseVisualStyleBackColor = False
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "endereco", True))
        Me.EnderecoTextBox.Enabled = False
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.EnderecoTextBox.Location = New System.Drawing.Point(330, 356)
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(371, 25)
        Me.EnderecoTextBox.TabIndex = 43
        '
        'CódigoTextBox
        '
        Me.CódigoTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CódigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Código", True))
        Me.CódigoTextBox.Enabled = False
        Me.CódigoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.CódigoTextBox.Location = New System.Drawing.Point(330, 104)
        Me.CódigoTextBox.Name = "CódigoTextBox"
        Me.CódigoTextBox.Size = New System.Drawing.Size(371, 25)
        Me.CódigoTextBox.TabIndex = 29
        '
        'TipoTextBox
        '
        Me.TipoTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "tipo", True))
        Me.TipoTextBox.Enabled = False
        Me.TipoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.TipoTextBox.Location = New System.Drawing.Point(330, 318)
        Me.TipoTextBox.Name = "TipoTextBox"
        Me.TipoTextBox.Size = New System.Drawing.Size(371, 25)
        Me.TipoTextBox.TabIndex = 41
        '
        'LoginTextBox
        '
        Me.LoginTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "login", True))
        Me.LoginTextBox.Enabled = False
        Me.LoginTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.LoginTextBox.Location = New System.Drawing.Point(330, 140)
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(371, 25)
        Me.LoginTextBox.TabIndex = 31
        '
        'CnpjTextBox
        '
        Me.CnpjTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CnpjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "cnpj", True))
        Me.CnpjTextBox.Enabled = False
        Me.CnpjTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.CnpjTextBox.Location = New System.Drawing.Point(330, 282)
        Me.CnpjTextBox.Name = "CnpjTextBox"
        Me.CnpjTextBox.Size = New System.Drawing.Size(371, 25)
        Me.CnpjTextBox.TabIndex = 39
        '
        'SenhaTextBox
        '
        Me.SenhaTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.SenhaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "senha", True))
        Me.SenhaTextBox.Enabled = False
        Me.SenhaTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.SenhaTextBox.Location = New System.Drawing.Point(330, 175)
        Me.SenhaTextBox.Name = "SenhaTextBox"
        Me.SenhaTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.SenhaTextBox.Size = New System.Drawing.Size(371, 25)
        Me.SenhaTextBox.TabIndex = 33
        '
        'EstabelecimentonomeTextBox
        '
        Me.EstabelecimentonomeTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.EstabelecimentonomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "estabelecimentonome", True))
        Me.EstabelecimentonomeTextBox.Enabled = False
        Me.EstabelecimentonomeTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.EstabelecimentonomeTextBox.Location = New System.Drawing.Point(330, 245)
        Me.EstabelecimentonomeTextBox.Name = "EstabelecimentonomeTextBox"
        Me.EstabelecimentonomeTextBox.Size = New System.Drawing.Size(371, 25)
        Me.EstabelecimentonomeTextBox.TabIndex = 37
        '
        'PerfilTextBox
        '
        Me.PerfilTextBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PerfilTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "perfil", True))
        Me.PerfilTextBox.Enabled = False
        Me.PerfilTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.PerfilTextBox.Location = New System.Drawing.Point(330, 210)
        Me.PerfilTextBox.Name = "PerfilTextBox"
        Me.PerfilTextBox.Size = New System.Drawing.Size(371, 25)
        Me.PerfilTextBox.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 14.25!)
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(344, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 24)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Dados dos Usuários"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Me.TabControl1.Location = New System.Drawing.Point(57, 102)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(887, 482)
        Me.TabControl1.TabIndex = 45
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 50
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 10
        Me.ToolTip1.ToolTipTitle = "Quer Abrir o PDV?"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(92, 83)
        Me.Panel9.TabIndex = 103
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Location = New System.Drawing.Point(553, -6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(451, 75)
        Me.Panel1.TabIndex = 101
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Location = New System.Drawing.Point(343, 9)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(93, 83)
        Me.Panel6.TabIndex = 23
        '
        'ToolTip2
        '
        Me.ToolTip2.AutomaticDelay = 50
        Me.ToolTip2.AutoPopDelay = 5000
        Me.ToolTip2.InitialDelay = 50
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ReshowDelay = 10
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(181, 74)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(205, 20)
        Me.Label24.TabIndex = 110
        Me.Label24.Text = "Segundos para Encerrar"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(157, 74)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label23.Size = New System.Drawing.Size(29, 20)
        Me.Label23.TabIndex = 111
        Me.Label23.Text = "00"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(729, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 112
        Me.Label22.Text = "Label22"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(820, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 113
        Me.Label11.Text = "Label11"
        '
        'frmAdm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(994, 622)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label22)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1010, 643)
        Me.Name = "frmAdm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Gerenciamento - Área do Administrador"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TfuncionariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TfornecedoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Conf1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.ImagemPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.TfornecedoresDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TfuncionariosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BindingNavigator6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator6.ResumeLayout(False)
        Me.BindingNavigator6.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
