Partial Class FormCaixa
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim IdprodutoLabel As System.Windows.Forms.Label
        Dim CodbarrasLabel As System.Windows.Forms.Label
        Dim ProdutorecebidoLabel As System.Windows.Forms.Label
        Dim QuantnoestoqueLabel As System.Windows.Forms.Label
        Dim PrecovendaLabel As System.Windows.Forms.Label
        Dim QuantidadevendidaLabel As System.Windows.Forms.Label
        Dim QuantdadeestoqueLabel As System.Windows.Forms.Label
        Dim BaixaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCaixa))
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.nomedoproduto = New System.Windows.Forms.TextBox()
        Me.DataGridView14 = New System.Windows.Forms.DataGridView()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.tba = New System.Windows.Forms.TextBox()
        Me.valortotal = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.subtotal = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.precounitario = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.codigodoproduto = New System.Windows.Forms.TextBox()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.quantidade = New System.Windows.Forms.TextBox()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridView12 = New System.Windows.Forms.DataGridView()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.TprodutosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView13 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.desconto = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.taxa = New System.Windows.Forms.TextBox()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.DataGridView11 = New System.Windows.Forms.DataGridView()
        Me.DataGridView9 = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.ConfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TprodutosTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tprodutosTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.QuantnoestoqueTextBox = New System.Windows.Forms.TextBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LabelValorF = New System.Windows.Forms.Label()
        Me.somado = New System.Windows.Forms.TextBox()
        Me.ConfTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.confTableAdapter()
        Me.CidadeTextBox1 = New System.Windows.Forms.TextBox()
        Me.CNPJTextBox = New System.Windows.Forms.TextBox()
        Me.NdoCaixaTextBox = New System.Windows.Forms.TextBox()
        Me.cidadetempo = New System.Windows.Forms.TextBox()
        Me.recebeautorizacao = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.idprod = New System.Windows.Forms.TextBox()
        Me.reimpressao = New System.Windows.Forms.TextBox()
        Me.TrecebermercadoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrecebermercadoriasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IdprodutoTextBox = New System.Windows.Forms.TextBox()
        Me.ProdutorecebidoTextBox = New System.Windows.Forms.TextBox()
        Me.PrecovendaTextBox = New System.Windows.Forms.TextBox()
        Me.CodbarrasTextBox = New System.Windows.Forms.TextBox()
        Me.QuantidadevendidaTextBox = New System.Windows.Forms.TextBox()
        Me.QuantdadeestoqueTextBox = New System.Windows.Forms.TextBox()
        Me.BaixaTextBox = New System.Windows.Forms.TextBox()
        Me.Conf1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Conf1TableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.conf1TableAdapter()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.CidadeTextBox = New System.Windows.Forms.TextBox()
        Me.NdoCaixaTextBox1 = New System.Windows.Forms.TextBox()
        Me.EstabelecimentoTextBox = New System.Windows.Forms.TextBox()
        Me.TrecebermercadoriasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.recebecodigo = New System.Windows.Forms.TextBox()
        Me.DataGridView10 = New System.Windows.Forms.DataGridView()
        Me.IdprodutoTextBox1 = New System.Windows.Forms.TextBox()
        Me.ProdutorecebidoTextBox1 = New System.Windows.Forms.TextBox()
        Me.PrecovendaTextBox1 = New System.Windows.Forms.TextBox()
        Me.CodbarrasTextBox1 = New System.Windows.Forms.TextBox()
        Me.QuantidadevendidaTextBox1 = New System.Windows.Forms.TextBox()
        Me.QuantdadeestoqueTextBox1 = New System.Windows.Forms.TextBox()
        Me.BaixaTextBox1 = New System.Windows.Forms.TextBox()
        Me.QuantnoestoqueTextBox1 = New System.Windows.Forms.TextBox()
        Me.idprod1 = New System.Windows.Forms.TextBox()
        Me.reimpressao1 = New System.Windows.Forms.TextBox()
        Me.tba1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.TextBox()
        Me.FillByProdToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProdutorecebidoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProdutorecebidoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProdToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtendereco = New System.Windows.Forms.Label()
        Me.EnderecoLabel1 = New System.Windows.Forms.Label()
        Me.CidadeLabel1 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ImagemPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.caixam = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label_24 = New System.Windows.Forms.Label()
        Me.Label_23 = New System.Windows.Forms.Label()
        Me.Label_22 = New System.Windows.Forms.Label()
        Me.Timer_3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_11 = New System.Windows.Forms.Label()
        Me.Timer_1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_111 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        IdprodutoLabel = New System.Windows.Forms.Label()
        CodbarrasLabel = New System.Windows.Forms.Label()
        ProdutorecebidoLabel = New System.Windows.Forms.Label()
        QuantnoestoqueLabel = New System.Windows.Forms.Label()
        PrecovendaLabel = New System.Windows.Forms.Label()
        QuantidadevendidaLabel = New System.Windows.Forms.Label()
        QuantdadeestoqueLabel = New System.Windows.Forms.Label()
        BaixaLabel = New System.Windows.Forms.Label()
        CType(Me.DataGridView14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TprodutosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.ConfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Conf1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByProdToolStrip.SuspendLayout()
        CType(Me.ImagemPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdprodutoLabel
        '
        IdprodutoLabel.AutoSize = True
        IdprodutoLabel.Location = New System.Drawing.Point(42, 135)
        IdprodutoLabel.Name = "IdprodutoLabel"
        IdprodutoLabel.Size = New System.Drawing.Size(54, 13)
        IdprodutoLabel.TabIndex = 107
        IdprodutoLabel.Text = "idproduto:"
        '
        'CodbarrasLabel
        '
        CodbarrasLabel.AutoSize = True
        CodbarrasLabel.Location = New System.Drawing.Point(42, 161)
        CodbarrasLabel.Name = "CodbarrasLabel"
        CodbarrasLabel.Size = New System.Drawing.Size(57, 13)
        CodbarrasLabel.TabIndex = 109
        CodbarrasLabel.Text = "codbarras:"
        '
        'ProdutorecebidoLabel
        '
        ProdutorecebidoLabel.AutoSize = True
        ProdutorecebidoLabel.Location = New System.Drawing.Point(42, 187)
        ProdutorecebidoLabel.Name = "ProdutorecebidoLabel"
        ProdutorecebidoLabel.Size = New System.Drawing.Size(87, 13)
        ProdutorecebidoLabel.TabIndex = 111
        ProdutorecebidoLabel.Text = "produtorecebido:"
        '
        'QuantnoestoqueLabel
        '
        QuantnoestoqueLabel.AutoSize = True
        QuantnoestoqueLabel.Location = New System.Drawing.Point(42, 213)
        QuantnoestoqueLabel.Name = "QuantnoestoqueLabel"
        QuantnoestoqueLabel.Size = New System.Drawing.Size(87, 13)
        QuantnoestoqueLabel.TabIndex = 113
        QuantnoestoqueLabel.Text = "quantnoestoque:"
        '
        'PrecovendaLabel
        '
        PrecovendaLabel.AutoSize = True
        PrecovendaLabel.Location = New System.Drawing.Point(42, 239)
        PrecovendaLabel.Name = "PrecovendaLabel"
        PrecovendaLabel.Size = New System.Drawing.Size(67, 13)
        PrecovendaLabel.TabIndex = 115
        PrecovendaLabel.Text = "precovenda:"
        '
        'QuantidadevendidaLabel
        '
        QuantidadevendidaLabel.AutoSize = True
        QuantidadevendidaLabel.Location = New System.Drawing.Point(42, 265)
        QuantidadevendidaLabel.Name = "QuantidadevendidaLabel"
        QuantidadevendidaLabel.Size = New System.Drawing.Size(101, 13)
        QuantidadevendidaLabel.TabIndex = 22
        QuantidadevendidaLabel.Text = "quantidadevendida:"
        '
        'QuantdadeestoqueLabel
        '
        QuantdadeestoqueLabel.AutoSize = True
        QuantdadeestoqueLabel.Location = New System.Drawing.Point(42, 288)
        QuantdadeestoqueLabel.Name = "QuantdadeestoqueLabel"
        QuantdadeestoqueLabel.Size = New System.Drawing.Size(99, 13)
        QuantdadeestoqueLabel.TabIndex = 24
        QuantdadeestoqueLabel.Text = "quantdadeestoque:"
        '
        'BaixaLabel
        '
        BaixaLabel.AutoSize = True
        BaixaLabel.Location = New System.Drawing.Point(42, 314)
        BaixaLabel.Name = "BaixaLabel"
        BaixaLabel.Size = New System.Drawing.Size(35, 13)
        BaixaLabel.TabIndex = 28
        BaixaLabel.Text = "baixa:"
        '
        'nomedoproduto
        '
        Me.nomedoproduto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nomedoproduto.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.nomedoproduto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nomedoproduto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nomedoproduto.Font = New System.Drawing.Font("Franklin Gothic Demi", 35.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomedoproduto.ForeColor = System.Drawing.Color.White
        Me.nomedoproduto.Location = New System.Drawing.Point(399, 186)
        Me.nomedoproduto.Name = "nomedoproduto"
        Me.nomedoproduto.ReadOnly = True
        Me.nomedoproduto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.nomedoproduto.Size = New System.Drawing.Size(976, 54)
        Me.nomedoproduto.TabIndex = 1
        Me.nomedoproduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridView14
        '
        Me.DataGridView14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView14.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.DataGridView14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView14.Location = New System.Drawing.Point(395, 166)
        Me.DataGridView14.Name = "DataGridView14"
        Me.DataGridView14.Size = New System.Drawing.Size(981, 88)
        Me.DataGridView14.TabIndex = 104
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.ForeColor = System.Drawing.Color.Navy
        Me.Button5.Location = New System.Drawing.Point(950, 660)
        Me.Button5.Name = "Button5"
        Me.Button5.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Button5.Size = New System.Drawing.Size(86, 42)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Reimprimir F7"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'tba
        '
        Me.tba.Location = New System.Drawing.Point(287, 307)
        Me.tba.Name = "tba"
        Me.tba.Size = New System.Drawing.Size(58, 20)
        Me.tba.TabIndex = 99
        '
        'valortotal
        '
        Me.valortotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.valortotal.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.valortotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.valortotal.Font = New System.Drawing.Font("Franklin Gothic Heavy", 65.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valortotal.ForeColor = System.Drawing.Color.Red
        Me.valortotal.Location = New System.Drawing.Point(710, 482)
        Me.valortotal.Name = "valortotal"
        Me.valortotal.ReadOnly = True
        Me.valortotal.Size = New System.Drawing.Size(657, 99)
        Me.valortotal.TabIndex = 97
        Me.valortotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Franklin Gothic Demi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(387, 576)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 21)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Subtotal"
        '
        'subtotal
        '
        Me.subtotal.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.subtotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.subtotal.Font = New System.Drawing.Font("Franklin Gothic Heavy", 27.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subtotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.subtotal.Location = New System.Drawing.Point(390, 594)
        Me.subtotal.Name = "subtotal"
        Me.subtotal.ReadOnly = True
        Me.subtotal.Size = New System.Drawing.Size(296, 42)
        Me.subtotal.TabIndex = 95
        Me.subtotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Franklin Gothic Demi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(386, 496)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 21)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = "Preço Unitário"
        '
        'precounitario
        '
        Me.precounitario.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.precounitario.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.precounitario.Font = New System.Drawing.Font("Franklin Gothic Heavy", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.precounitario.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.precounitario.Location = New System.Drawing.Point(389, 513)
        Me.precounitario.Name = "precounitario"
        Me.precounitario.ReadOnly = True
        Me.precounitario.Size = New System.Drawing.Size(296, 40)
        Me.precounitario.TabIndex = 93
        Me.precounitario.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Franklin Gothic Demi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(387, 413)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 21)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Quantidade"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Franklin Gothic Demi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(388, 331)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 21)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "Código do Produto"
        '
        'codigodoproduto
        '
        Me.codigodoproduto.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.codigodoproduto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.codigodoproduto.Font = New System.Drawing.Font("Franklin Gothic Heavy", 26.25!)
        Me.codigodoproduto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.codigodoproduto.Location = New System.Drawing.Point(391, 350)
        Me.codigodoproduto.Name = "codigodoproduto"
        Me.codigodoproduto.Size = New System.Drawing.Size(296, 40)
        Me.codigodoproduto.TabIndex = 89
        Me.codigodoproduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView7
        '
        Me.DataGridView7.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Location = New System.Drawing.Point(386, 572)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.Size = New System.Drawing.Size(309, 70)
        Me.DataGridView7.TabIndex = 88
        '
        'quantidade
        '
        Me.quantidade.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.quantidade.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.quantidade.Cursor = System.Windows.Forms.Cursors.Help
        Me.quantidade.Font = New System.Drawing.Font("Franklin Gothic Heavy", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quantidade.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.quantidade.Location = New System.Drawing.Point(463, 431)
        Me.quantidade.Name = "quantidade"
        Me.quantidade.Size = New System.Drawing.Size(223, 40)
        Me.quantidade.TabIndex = 91
        Me.quantidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView6
        '
        Me.DataGridView6.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Location = New System.Drawing.Point(385, 493)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(309, 70)
        Me.DataGridView6.TabIndex = 87
        '
        'DataGridView4
        '
        Me.DataGridView4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView4.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(383, 155)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(1032, 109)
        Me.DataGridView4.TabIndex = 106
        '
        'DataGridView12
        '
        Me.DataGridView12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView12.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView12.Location = New System.Drawing.Point(-19, 103)
        Me.DataGridView12.Name = "DataGridView12"
        Me.DataGridView12.Size = New System.Drawing.Size(405, 700)
        Me.DataGridView12.TabIndex = 81
        '
        'DataGridView3
        '
        Me.DataGridView3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(384, 103)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(1020, 43)
        Me.DataGridView3.TabIndex = 80
        '
        'TprodutosBindingSource
        '
        Me.TprodutosBindingSource.DataMember = "tprodutos"
        Me.TprodutosBindingSource.DataSource = Me.SistemaDataSet
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(98, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 17)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Zenretor Informática - Sistema de Gerenciamento"
        '
        'DataGridView13
        '
        Me.DataGridView13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DataGridView13.BackgroundColor = System.Drawing.Color.DimGray
        Me.DataGridView13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView13.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DataGridView13.Location = New System.Drawing.Point(-134, -5)
        Me.DataGridView13.Name = "DataGridView13"
        Me.DataGridView13.Size = New System.Drawing.Size(1534, 33)
        Me.DataGridView13.TabIndex = 45
        '
        'DataGridView2
        '
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(384, 411)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(309, 70)
        Me.DataGridView2.TabIndex = 86
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.desconto)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.taxa)
        Me.GroupBox1.Controls.Add(Me.DataGridView8)
        Me.GroupBox1.Controls.Add(Me.DataGridView11)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(776, 314)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(514, 74)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "  Descontos  "
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(245, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 14)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Valor do Desconto"
        '
        'desconto
        '
        Me.desconto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.desconto.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.desconto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.desconto.Enabled = False
        Me.desconto.Font = New System.Drawing.Font("Franklin Gothic Demi", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desconto.Location = New System.Drawing.Point(353, 27)
        Me.desconto.Name = "desconto"
        Me.desconto.ReadOnly = True
        Me.desconto.Size = New System.Drawing.Size(138, 31)
        Me.desconto.TabIndex = 76
        Me.desconto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(19, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 14)
        Me.Label10.TabIndex = 75
        Me.Label10.Text = "Taxa de Desconto"
        '
        'taxa
        '
        Me.taxa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.taxa.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.taxa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.taxa.Enabled = False
        Me.taxa.Font = New System.Drawing.Font("Franklin Gothic Demi", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taxa.Location = New System.Drawing.Point(127, 26)
        Me.taxa.Name = "taxa"
        Me.taxa.ReadOnly = True
        Me.taxa.Size = New System.Drawing.Size(91, 31)
        Me.taxa.TabIndex = 67
        Me.taxa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridView8
        '
        Me.DataGridView8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DataGridView8.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Location = New System.Drawing.Point(239, 19)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(260, 46)
        Me.DataGridView8.TabIndex = 36
        '
        'DataGridView11
        '
        Me.DataGridView11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DataGridView11.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView11.Location = New System.Drawing.Point(16, 19)
        Me.DataGridView11.Name = "DataGridView11"
        Me.DataGridView11.Size = New System.Drawing.Size(212, 46)
        Me.DataGridView11.TabIndex = 35
        '
        'DataGridView9
        '
        Me.DataGridView9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView9.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Location = New System.Drawing.Point(707, 411)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.Size = New System.Drawing.Size(663, 231)
        Me.DataGridView9.TabIndex = 83
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBox2.Controls.Add(Me.Button13)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button14)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.DataGridView13)
        Me.GroupBox2.Controls.Add(Me.EnderecoTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 709)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1378, 71)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Descontos "
        '
        'Button13
        '
        Me.Button13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Image = My.Resources.Resources.novav1
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.Location = New System.Drawing.Point(581, 31)
        Me.Button13.Margin = New System.Windows.Forms.Padding(0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(105, 36)
        Me.Button13.TabIndex = 166
        Me.Button13.Text = " Consultar  Preço F7"
        Me.Button13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button11.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Image = My.Resources.Resources.livre
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(1247, 31)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(105, 36)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "   Caixa Livre    Tecla  L"
        Me.Button11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Image = My.Resources.Resources.novav5
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.Location = New System.Drawing.Point(137, 31)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(105, 36)
        Me.Button14.TabIndex = 165
        Me.Button14.Text = "Consultar em Estoque F2"
        Me.Button14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Panel3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Location = New System.Drawing.Point(407, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1001, 23)
        Me.Panel3.TabIndex = 75
        '
        'Button10
        '
        Me.Button10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Image = My.Resources.Resources.encerrar
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(1136, 31)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(105, 36)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "     Encerrar       Caixa F12"
        Me.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Panel4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Location = New System.Drawing.Point(0, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(433, 23)
        Me.Panel4.TabIndex = 76
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Label7.Font = New System.Drawing.Font("Franklin Gothic Demi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(168, 1)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(204, 21)
        Me.Label7.TabIndex = 67
        Me.Label7.Text = "Menu de Ações em Vendas"
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Image = My.Resources.Resources.desconto11
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(470, 31)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(105, 36)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "    Desconto      On/Off F6"
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Image = My.Resources.Resources.canV
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(1025, 31)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(105, 36)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "     Cancelar        Venda F11"
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Image = My.Resources.Resources.preparar
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(692, 31)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(105, 36)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "  Preparação   On/Off F8"
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Image = My.Resources.Resources.cancI
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(914, 31)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(105, 36)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "     Cancelar       Item F10"
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Image = My.Resources.Resources.limpar
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(803, 31)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(105, 36)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "   Limpar Tela Atual F9"
        Me.Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Image = My.Resources.Resources.pesquisar
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(359, 31)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 36)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Pesquisar Produto F5"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = My.Resources.Resources.money_icon
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(248, 31)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 36)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Fechar Venda F4"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = My.Resources.Resources.novav
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(26, 31)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 36)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Nova Venda F1"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = False
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "Endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnderecoTextBox.Location = New System.Drawing.Point(407, 44)
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(14, 15)
        Me.EnderecoTextBox.TabIndex = 127
        '
        'ConfBindingSource
        '
        Me.ConfBindingSource.DataMember = "conf"
        Me.ConfBindingSource.DataSource = Me.SistemaDataSet
        '
        'DataGridView5
        '
        Me.DataGridView5.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView5.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SunkenVertical
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.GridColor = System.Drawing.Color.Red
        Me.DataGridView5.Location = New System.Drawing.Point(384, 330)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.DataGridView5.Size = New System.Drawing.Size(309, 70)
        Me.DataGridView5.TabIndex = 85
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(89, 504)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 82)
        Me.ListBox1.TabIndex = 107
        '
        'TprodutosTableAdapter
        '
        Me.TprodutosTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tprodutosTableAdapter = Me.TprodutosTableAdapter
        Me.TableAdapterManager.trecebermercadoriasTableAdapter = Nothing
        Me.TableAdapterManager.tvendas2TableAdapter = Nothing
        Me.TableAdapterManager.tvendasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usuariosTableAdapter = Nothing
        '
        'QuantnoestoqueTextBox
        '
        Me.QuantnoestoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TprodutosBindingSource, "quantnoestoque", True))
        Me.QuantnoestoqueTextBox.Location = New System.Drawing.Point(135, 210)
        Me.QuantnoestoqueTextBox.Name = "QuantnoestoqueTextBox"
        Me.QuantnoestoqueTextBox.Size = New System.Drawing.Size(56, 20)
        Me.QuantnoestoqueTextBox.TabIndex = 114
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(6, 388)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(362, 278)
        Me.ListView1.TabIndex = 119
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Id"
        Me.ColumnHeader1.Width = 45
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Código"
        Me.ColumnHeader2.Width = 1
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Descrição"
        Me.ColumnHeader3.Width = 138
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Vl Unit"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Quant."
        Me.ColumnHeader5.Width = 44
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Total Item"
        Me.ColumnHeader6.Width = 70
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(254, 608)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 120
        Me.Label8.Text = "Label8"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(143, 468)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(37, 20)
        Me.TextBox1.TabIndex = 122
        '
        'LabelValorF
        '
        Me.LabelValorF.AutoSize = True
        Me.LabelValorF.Location = New System.Drawing.Point(170, 608)
        Me.LabelValorF.Name = "LabelValorF"
        Me.LabelValorF.Size = New System.Drawing.Size(45, 13)
        Me.LabelValorF.TabIndex = 121
        Me.LabelValorF.Text = "Label12"
        '
        'somado
        '
        Me.somado.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.somado.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.somado.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.somado.Font = New System.Drawing.Font("Franklin Gothic Heavy", 26.25!)
        Me.somado.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.somado.Location = New System.Drawing.Point(54, 668)
        Me.somado.Name = "somado"
        Me.somado.ReadOnly = True
        Me.somado.Size = New System.Drawing.Size(268, 40)
        Me.somado.TabIndex = 124
        Me.somado.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ConfTableAdapter
        '
        Me.ConfTableAdapter.ClearBeforeFill = True
        '
        'CidadeTextBox1
        '
        Me.CidadeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "Cidade", True))
        Me.CidadeTextBox1.Location = New System.Drawing.Point(829, 206)
        Me.CidadeTextBox1.Name = "CidadeTextBox1"
        Me.CidadeTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.CidadeTextBox1.TabIndex = 129
        '
        'CNPJTextBox
        '
        Me.CNPJTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "CNPJ", True))
        Me.CNPJTextBox.Location = New System.Drawing.Point(139, 738)
        Me.CNPJTextBox.Name = "CNPJTextBox"
        Me.CNPJTextBox.Size = New System.Drawing.Size(44, 20)
        Me.CNPJTextBox.TabIndex = 131
        '
        'NdoCaixaTextBox
        '
        Me.NdoCaixaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "NdoCaixa", True))
        Me.NdoCaixaTextBox.Location = New System.Drawing.Point(723, 205)
        Me.NdoCaixaTextBox.Name = "NdoCaixaTextBox"
        Me.NdoCaixaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NdoCaixaTextBox.TabIndex = 133
        '
        'cidadetempo
        '
        Me.cidadetempo.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cidadetempo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cidadetempo.Font = New System.Drawing.Font("Franklin Gothic Demi", 12.0!)
        Me.cidadetempo.Location = New System.Drawing.Point(393, 115)
        Me.cidadetempo.Name = "cidadetempo"
        Me.cidadetempo.ReadOnly = True
        Me.cidadetempo.Size = New System.Drawing.Size(556, 19)
        Me.cidadetempo.TabIndex = 138
        Me.cidadetempo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'recebeautorizacao
        '
        Me.recebeautorizacao.Location = New System.Drawing.Point(93, 738)
        Me.recebeautorizacao.Name = "recebeautorizacao"
        Me.recebeautorizacao.Size = New System.Drawing.Size(21, 20)
        Me.recebeautorizacao.TabIndex = 139
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(31, 731)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(56, 18)
        Me.Button12.TabIndex = 141
        Me.Button12.Text = "Button12"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'idprod
        '
        Me.idprod.Location = New System.Drawing.Point(286, 258)
        Me.idprod.Name = "idprod"
        Me.idprod.Size = New System.Drawing.Size(59, 20)
        Me.idprod.TabIndex = 142
        '
        'reimpressao
        '
        Me.reimpressao.Location = New System.Drawing.Point(286, 283)
        Me.reimpressao.Name = "reimpressao"
        Me.reimpressao.Size = New System.Drawing.Size(59, 20)
        Me.reimpressao.TabIndex = 143
        '
        'TrecebermercadoriasBindingSource
        '
        Me.TrecebermercadoriasBindingSource.DataMember = "trecebermercadorias"
        Me.TrecebermercadoriasBindingSource.DataSource = Me.SistemaDataSet
        '
        'TrecebermercadoriasTableAdapter
        '
        Me.TrecebermercadoriasTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeight = 25
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.DataGridView1.DataSource = Me.TrecebermercadoriasBindingSource
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView1.Location = New System.Drawing.Point(395, 251)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(775, 136)
        Me.DataGridView1.TabIndex = 0
        Me.DataGridView1.TabStop = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "codbarras"
        Me.DataGridViewTextBoxColumn10.HeaderText = "   Cód do Produto"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 155
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "produtorecebido"
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn4.HeaderText = "   Nome do Produto"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 600
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idproduto"
        Me.DataGridViewTextBoxColumn1.HeaderText = "idproduto"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nota fiscal"
        Me.DataGridViewTextBoxColumn2.HeaderText = "nota fiscal"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fornecedor"
        Me.DataGridViewTextBoxColumn3.HeaderText = "fornecedor"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "validade"
        Me.DataGridViewTextBoxColumn5.HeaderText = "validade"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "precocompra"
        Me.DataGridViewTextBoxColumn6.HeaderText = "precocompra"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "precovenda"
        Me.DataGridViewTextBoxColumn7.HeaderText = "precovenda"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn8.HeaderText = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "datacompra"
        Me.DataGridViewTextBoxColumn9.HeaderText = "datacompra"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "lote"
        Me.DataGridViewTextBoxColumn11.HeaderText = "lote"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "quantidadevendida"
        Me.DataGridViewTextBoxColumn12.HeaderText = "quantidadevendida"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn13.HeaderText = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn14.HeaderText = "status"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "baixa"
        Me.DataGridViewTextBoxColumn15.HeaderText = "baixa"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'IdprodutoTextBox
        '
        Me.IdprodutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "idproduto", True))
        Me.IdprodutoTextBox.Location = New System.Drawing.Point(128, 133)
        Me.IdprodutoTextBox.Name = "IdprodutoTextBox"
        Me.IdprodutoTextBox.Size = New System.Drawing.Size(53, 20)
        Me.IdprodutoTextBox.TabIndex = 1
        '
        'ProdutorecebidoTextBox
        '
        Me.ProdutorecebidoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "produtorecebido", True))
        Me.ProdutorecebidoTextBox.Location = New System.Drawing.Point(132, 182)
        Me.ProdutorecebidoTextBox.Name = "ProdutorecebidoTextBox"
        Me.ProdutorecebidoTextBox.Size = New System.Drawing.Size(49, 20)
        Me.ProdutorecebidoTextBox.TabIndex = 7
        '
        'PrecovendaTextBox
        '
        Me.PrecovendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "precovenda", True))
        Me.PrecovendaTextBox.Location = New System.Drawing.Point(135, 236)
        Me.PrecovendaTextBox.Name = "PrecovendaTextBox"
        Me.PrecovendaTextBox.Size = New System.Drawing.Size(56, 20)
        Me.PrecovendaTextBox.TabIndex = 13
        '
        'CodbarrasTextBox
        '
        Me.CodbarrasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "codbarras", True))
        Me.CodbarrasTextBox.Location = New System.Drawing.Point(128, 157)
        Me.CodbarrasTextBox.Name = "CodbarrasTextBox"
        Me.CodbarrasTextBox.Size = New System.Drawing.Size(53, 20)
        Me.CodbarrasTextBox.TabIndex = 19
        '
        'QuantidadevendidaTextBox
        '
        Me.QuantidadevendidaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "quantidadevendida", True))
        Me.QuantidadevendidaTextBox.Location = New System.Drawing.Point(149, 262)
        Me.QuantidadevendidaTextBox.Name = "QuantidadevendidaTextBox"
        Me.QuantidadevendidaTextBox.Size = New System.Drawing.Size(42, 20)
        Me.QuantidadevendidaTextBox.TabIndex = 23
        '
        'QuantdadeestoqueTextBox
        '
        Me.QuantdadeestoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "quantdadeestoque", True))
        Me.QuantdadeestoqueTextBox.Location = New System.Drawing.Point(147, 285)
        Me.QuantdadeestoqueTextBox.Name = "QuantdadeestoqueTextBox"
        Me.QuantdadeestoqueTextBox.Size = New System.Drawing.Size(44, 20)
        Me.QuantdadeestoqueTextBox.TabIndex = 25
        '
        'BaixaTextBox
        '
        Me.BaixaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "baixa", True))
        Me.BaixaTextBox.Location = New System.Drawing.Point(149, 311)
        Me.BaixaTextBox.Name = "BaixaTextBox"
        Me.BaixaTextBox.Size = New System.Drawing.Size(42, 20)
        Me.BaixaTextBox.TabIndex = 29
        '
        'Conf1BindingSource
        '
        Me.Conf1BindingSource.DataMember = "conf1"
        Me.Conf1BindingSource.DataSource = Me.SistemaDataSet
        '
        'Conf1TableAdapter
        '
        Me.Conf1TableAdapter.ClearBeforeFill = True
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "CNPJ", True))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(189, 738)
        Me.MaskedTextBox1.Mask = "00,000,000,0000-00"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(84, 20)
        Me.MaskedTextBox1.TabIndex = 144
        '
        'CidadeTextBox
        '
        Me.CidadeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Cidade", True))
        Me.CidadeTextBox.Location = New System.Drawing.Point(35, 738)
        Me.CidadeTextBox.Name = "CidadeTextBox"
        Me.CidadeTextBox.ReadOnly = True
        Me.CidadeTextBox.Size = New System.Drawing.Size(46, 20)
        Me.CidadeTextBox.TabIndex = 1
        '
        'NdoCaixaTextBox1
        '
        Me.NdoCaixaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "NdoCaixa", True))
        Me.NdoCaixaTextBox1.Location = New System.Drawing.Point(87, 738)
        Me.NdoCaixaTextBox1.Name = "NdoCaixaTextBox1"
        Me.NdoCaixaTextBox1.ReadOnly = True
        Me.NdoCaixaTextBox1.Size = New System.Drawing.Size(46, 20)
        Me.NdoCaixaTextBox1.TabIndex = 1
        '
        'EstabelecimentoTextBox
        '
        Me.EstabelecimentoTextBox.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.EstabelecimentoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EstabelecimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Estabelecimento", True))
        Me.EstabelecimentoTextBox.Font = New System.Drawing.Font("Franklin Gothic Demi", 42.0!)
        Me.EstabelecimentoTextBox.Location = New System.Drawing.Point(98, 6)
        Me.EstabelecimentoTextBox.Name = "EstabelecimentoTextBox"
        Me.EstabelecimentoTextBox.ReadOnly = True
        Me.EstabelecimentoTextBox.Size = New System.Drawing.Size(707, 64)
        Me.EstabelecimentoTextBox.TabIndex = 1
        '
        'TrecebermercadoriasDataGridView
        '
        Me.TrecebermercadoriasDataGridView.AllowUserToAddRows = False
        Me.TrecebermercadoriasDataGridView.AllowUserToDeleteRows = False
        Me.TrecebermercadoriasDataGridView.AutoGenerateColumns = False
        Me.TrecebermercadoriasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrecebermercadoriasDataGridView.ColumnHeadersVisible = False
        Me.TrecebermercadoriasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.TrecebermercadoriasDataGridView.DataSource = Me.TrecebermercadoriasBindingSource
        Me.TrecebermercadoriasDataGridView.Location = New System.Drawing.Point(913, 498)
        Me.TrecebermercadoriasDataGridView.Name = "TrecebermercadoriasDataGridView"
        Me.TrecebermercadoriasDataGridView.ReadOnly = True
        Me.TrecebermercadoriasDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TrecebermercadoriasDataGridView.Size = New System.Drawing.Size(65, 28)
        Me.TrecebermercadoriasDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "idproduto"
        Me.DataGridViewTextBoxColumn16.HeaderText = "idproduto"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "nota fiscal"
        Me.DataGridViewTextBoxColumn17.HeaderText = "nota fiscal"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "fornecedor"
        Me.DataGridViewTextBoxColumn18.HeaderText = "fornecedor"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "produtorecebido"
        Me.DataGridViewTextBoxColumn19.HeaderText = "produtorecebido"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "validade"
        Me.DataGridViewTextBoxColumn20.HeaderText = "validade"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "precocompra"
        Me.DataGridViewTextBoxColumn21.HeaderText = "precocompra"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "precovenda"
        Me.DataGridViewTextBoxColumn22.HeaderText = "precovenda"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn23.HeaderText = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "datacompra"
        Me.DataGridViewTextBoxColumn24.HeaderText = "datacompra"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "codbarras"
        Me.DataGridViewTextBoxColumn25.HeaderText = "codbarras"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "lote"
        Me.DataGridViewTextBoxColumn26.HeaderText = "lote"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "quantidadevendida"
        Me.DataGridViewTextBoxColumn27.HeaderText = "quantidadevendida"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn28.HeaderText = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn29.HeaderText = "status"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "baixa"
        Me.DataGridViewTextBoxColumn30.HeaderText = "baixa"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(286, 210)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(36, 20)
        Me.TextBox2.TabIndex = 145
        '
        'recebecodigo
        '
        Me.recebecodigo.Location = New System.Drawing.Point(284, 184)
        Me.recebecodigo.Name = "recebecodigo"
        Me.recebecodigo.Size = New System.Drawing.Size(36, 20)
        Me.recebecodigo.TabIndex = 146
        '
        'DataGridView10
        '
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.AllowUserToDeleteRows = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Location = New System.Drawing.Point(857, 509)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.ReadOnly = True
        Me.DataGridView10.Size = New System.Drawing.Size(50, 17)
        Me.DataGridView10.TabIndex = 147
        '
        'IdprodutoTextBox1
        '
        Me.IdprodutoTextBox1.Location = New System.Drawing.Point(221, 133)
        Me.IdprodutoTextBox1.Name = "IdprodutoTextBox1"
        Me.IdprodutoTextBox1.Size = New System.Drawing.Size(42, 20)
        Me.IdprodutoTextBox1.TabIndex = 148
        '
        'ProdutorecebidoTextBox1
        '
        Me.ProdutorecebidoTextBox1.Location = New System.Drawing.Point(225, 182)
        Me.ProdutorecebidoTextBox1.Name = "ProdutorecebidoTextBox1"
        Me.ProdutorecebidoTextBox1.Size = New System.Drawing.Size(38, 20)
        Me.ProdutorecebidoTextBox1.TabIndex = 149
        '
        'PrecovendaTextBox1
        '
        Me.PrecovendaTextBox1.Location = New System.Drawing.Point(228, 236)
        Me.PrecovendaTextBox1.Name = "PrecovendaTextBox1"
        Me.PrecovendaTextBox1.Size = New System.Drawing.Size(45, 20)
        Me.PrecovendaTextBox1.TabIndex = 150
        '
        'CodbarrasTextBox1
        '
        Me.CodbarrasTextBox1.Location = New System.Drawing.Point(221, 157)
        Me.CodbarrasTextBox1.Name = "CodbarrasTextBox1"
        Me.CodbarrasTextBox1.Size = New System.Drawing.Size(42, 20)
        Me.CodbarrasTextBox1.TabIndex = 151
        '
        'QuantidadevendidaTextBox1
        '
        Me.QuantidadevendidaTextBox1.Location = New System.Drawing.Point(242, 262)
        Me.QuantidadevendidaTextBox1.Name = "QuantidadevendidaTextBox1"
        Me.QuantidadevendidaTextBox1.Size = New System.Drawing.Size(31, 20)
        Me.QuantidadevendidaTextBox1.TabIndex = 152
        '
        'QuantdadeestoqueTextBox1
        '
        Me.QuantdadeestoqueTextBox1.Location = New System.Drawing.Point(240, 285)
        Me.QuantdadeestoqueTextBox1.Name = "QuantdadeestoqueTextBox1"
        Me.QuantdadeestoqueTextBox1.Size = New System.Drawing.Size(33, 20)
        Me.QuantdadeestoqueTextBox1.TabIndex = 153
        '
        'BaixaTextBox1
        '
        Me.BaixaTextBox1.Location = New System.Drawing.Point(242, 311)
        Me.BaixaTextBox1.Name = "BaixaTextBox1"
        Me.BaixaTextBox1.Size = New System.Drawing.Size(31, 20)
        Me.BaixaTextBox1.TabIndex = 154
        '
        'QuantnoestoqueTextBox1
        '
        Me.QuantnoestoqueTextBox1.Location = New System.Drawing.Point(228, 210)
        Me.QuantnoestoqueTextBox1.Name = "QuantnoestoqueTextBox1"
        Me.QuantnoestoqueTextBox1.Size = New System.Drawing.Size(45, 20)
        Me.QuantnoestoqueTextBox1.TabIndex = 155
        '
        'idprod1
        '
        Me.idprod1.Location = New System.Drawing.Point(296, 258)
        Me.idprod1.Name = "idprod1"
        Me.idprod1.Size = New System.Drawing.Size(20, 20)
        Me.idprod1.TabIndex = 156
        '
        'reimpressao1
        '
        Me.reimpressao1.Location = New System.Drawing.Point(297, 284)
        Me.reimpressao1.Name = "reimpressao1"
        Me.reimpressao1.Size = New System.Drawing.Size(20, 20)
        Me.reimpressao1.TabIndex = 157
        '
        'tba1
        '
        Me.tba1.Location = New System.Drawing.Point(296, 311)
        Me.tba1.Name = "tba1"
        Me.tba1.Size = New System.Drawing.Size(20, 20)
        Me.tba1.TabIndex = 158
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label1.Location = New System.Drawing.Point(404, 433)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 159
        Me.Label1.Text = "(Alterar = F3)"
        '
        'label12
        '
        Me.label12.Location = New System.Drawing.Point(280, 154)
        Me.label12.Name = "label12"
        Me.label12.ReadOnly = True
        Me.label12.Size = New System.Drawing.Size(46, 20)
        Me.label12.TabIndex = 160
        Me.label12.Text = "0"
        '
        'FillByProdToolStrip
        '
        Me.FillByProdToolStrip.BackColor = System.Drawing.Color.AliceBlue
        Me.FillByProdToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByProdToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FillByProdToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProdutorecebidoToolStripLabel, Me.ProdutorecebidoToolStripTextBox, Me.FillByProdToolStripButton, Me.ToolStripButton1})
        Me.FillByProdToolStrip.Location = New System.Drawing.Point(483, 388)
        Me.FillByProdToolStrip.Name = "FillByProdToolStrip"
        Me.FillByProdToolStrip.Size = New System.Drawing.Size(631, 55)
        Me.FillByProdToolStrip.Stretch = True
        Me.FillByProdToolStrip.TabIndex = 161
        Me.FillByProdToolStrip.Text = "FillByProdToolStrip"
        '
        'ProdutorecebidoToolStripLabel
        '
        Me.ProdutorecebidoToolStripLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Me.ProdutorecebidoToolStripLabel.Margin = New System.Windows.Forms.Padding(0, 20, 0, 2)
        Me.ProdutorecebidoToolStripLabel.Name = "ProdutorecebidoToolStripLabel"
        Me.ProdutorecebidoToolStripLabel.Size = New System.Drawing.Size(202, 33)
        Me.ProdutorecebidoToolStripLabel.Text = "Busca Avançada por Produto:"
        '
        'ProdutorecebidoToolStripTextBox
        '
        Me.ProdutorecebidoToolStripTextBox.BackColor = System.Drawing.Color.White
        Me.ProdutorecebidoToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProdutorecebidoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ProdutorecebidoToolStripTextBox.Margin = New System.Windows.Forms.Padding(0, 20, 0, 0)
        Me.ProdutorecebidoToolStripTextBox.Name = "ProdutorecebidoToolStripTextBox"
        Me.ProdutorecebidoToolStripTextBox.Size = New System.Drawing.Size(180, 35)
        '
        'FillByProdToolStripButton
        '
        Me.FillByProdToolStripButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FillByProdToolStripButton.Image = CType(resources.GetObject("FillByProdToolStripButton.Image"), System.Drawing.Image)
        Me.FillByProdToolStripButton.Margin = New System.Windows.Forms.Padding(5, 20, 5, 5)
        Me.FillByProdToolStripButton.Name = "FillByProdToolStripButton"
        Me.FillByProdToolStripButton.Padding = New System.Windows.Forms.Padding(5)
        Me.FillByProdToolStripButton.Size = New System.Drawing.Size(118, 30)
        Me.FillByProdToolStripButton.Text = "Buscar Produto"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Margin = New System.Windows.Forms.Padding(5, 20, 5, 5)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Padding = New System.Windows.Forms.Padding(5)
        Me.ToolStripButton1.Size = New System.Drawing.Size(108, 30)
        Me.ToolStripButton1.Text = "Limpar Busca"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.AliceBlue
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(495, 395)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 13)
        Me.Label13.TabIndex = 162
        Me.Label13.Text = "Pressione F1 para voltar"
        '
        'txtendereco
        '
        Me.txtendereco.AutoSize = True
        Me.txtendereco.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtendereco.Location = New System.Drawing.Point(884, 569)
        Me.txtendereco.Name = "txtendereco"
        Me.txtendereco.Size = New System.Drawing.Size(45, 13)
        Me.txtendereco.TabIndex = 163
        Me.txtendereco.Text = "Label14"
        Me.txtendereco.Visible = False
        '
        'EnderecoLabel1
        '
        Me.EnderecoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Endereco", True))
        Me.EnderecoLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnderecoLabel1.Location = New System.Drawing.Point(43, 33)
        Me.EnderecoLabel1.Name = "EnderecoLabel1"
        Me.EnderecoLabel1.Size = New System.Drawing.Size(13, 10)
        Me.EnderecoLabel1.TabIndex = 1
        Me.EnderecoLabel1.Text = "Label14"
        '
        'CidadeLabel1
        '
        Me.CidadeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Cidade", True))
        Me.CidadeLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CidadeLabel1.Location = New System.Drawing.Point(34, 32)
        Me.CidadeLabel1.Name = "CidadeLabel1"
        Me.CidadeLabel1.Size = New System.Drawing.Size(25, 10)
        Me.CidadeLabel1.TabIndex = 1
        Me.CidadeLabel1.Text = "Label14"
        Me.CidadeLabel1.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Franklin Gothic Demi", 62.0!)
        Me.TextBox3.Location = New System.Drawing.Point(-17, -2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(829, 94)
        Me.TextBox3.TabIndex = 164
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ImagemPictureBox1
        '
        Me.ImagemPictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Conf1BindingSource, "Imagem", True))
        Me.ImagemPictureBox1.Location = New System.Drawing.Point(8, 110)
        Me.ImagemPictureBox1.Name = "ImagemPictureBox1"
        Me.ImagemPictureBox1.Size = New System.Drawing.Size(360, 260)
        Me.ImagemPictureBox1.TabIndex = 1
        Me.ImagemPictureBox1.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Location = New System.Drawing.Point(1003, 155)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(377, 109)
        Me.Panel5.TabIndex = 105
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Location = New System.Drawing.Point(946, 103)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(433, 43)
        Me.Panel2.TabIndex = 101
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Font = New System.Drawing.Font("Franklin Gothic Demi", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Location = New System.Drawing.Point(121, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 21)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "Operador(a):"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.caixam)
        Me.Panel1.Location = New System.Drawing.Point(806, -7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 99)
        Me.Panel1.TabIndex = 100
        '
        'caixam
        '
        Me.caixam.AutoSize = True
        Me.caixam.BackColor = System.Drawing.Color.MidnightBlue
        Me.caixam.Font = New System.Drawing.Font("Franklin Gothic Demi", 65.0!)
        Me.caixam.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.caixam.Location = New System.Drawing.Point(134, -2)
        Me.caixam.Name = "caixam"
        Me.caixam.Size = New System.Drawing.Size(460, 110)
        Me.caixam.TabIndex = 165
        Me.caixam.Text = "CAIXA 011"
        Me.caixam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Location = New System.Drawing.Point(4, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(92, 83)
        Me.Panel7.TabIndex = 76
        '
        'Label_24
        '
        Me.Label_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_24.AutoSize = True
        Me.Label_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_24.ForeColor = System.Drawing.Color.Red
        Me.Label_24.Location = New System.Drawing.Point(523, 677)
        Me.Label_24.Name = "Label_24"
        Me.Label_24.Size = New System.Drawing.Size(205, 20)
        Me.Label_24.TabIndex = 166
        Me.Label_24.Text = "Segundos para Encerrar"
        '
        'Label_23
        '
        Me.Label_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label_23.AutoSize = True
        Me.Label_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_23.ForeColor = System.Drawing.Color.Red
        Me.Label_23.Location = New System.Drawing.Point(499, 677)
        Me.Label_23.Name = "Label_23"
        Me.Label_23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label_23.Size = New System.Drawing.Size(29, 20)
        Me.Label_23.TabIndex = 167
        Me.Label_23.Text = "00"
        Me.Label_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_22
        '
        Me.Label_22.AutoSize = True
        Me.Label_22.Location = New System.Drawing.Point(872, 550)
        Me.Label_22.Name = "Label_22"
        Me.Label_22.Size = New System.Drawing.Size(45, 13)
        Me.Label_22.TabIndex = 168
        Me.Label_22.Text = "Label14"
        '
        'Timer_3
        '
        Me.Timer_3.Interval = 1000
        '
        'Timer_2
        '
        Me.Timer_2.Enabled = True
        Me.Timer_2.Interval = 1000
        '
        'Label_11
        '
        Me.Label_11.AutoSize = True
        Me.Label_11.Location = New System.Drawing.Point(789, 558)
        Me.Label_11.Name = "Label_11"
        Me.Label_11.Size = New System.Drawing.Size(45, 13)
        Me.Label_11.TabIndex = 169
        Me.Label_11.Text = "Label14"
        '
        'Timer_1
        '
        Me.Timer_1.Enabled = True
        Me.Timer_1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'FormCaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1378, 780)
        Me.Controls.Add(Me.Label_24)
        Me.Controls.Add(Me.Label_23)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.FillByProdToolStrip)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ImagemPictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tba1)
        Me.Controls.Add(Me.reimpressao1)
        Me.Controls.Add(Me.idprod1)
        Me.Controls.Add(Me.IdprodutoTextBox1)
        Me.Controls.Add(Me.ProdutorecebidoTextBox1)
        Me.Controls.Add(Me.PrecovendaTextBox1)
        Me.Controls.Add(Me.CodbarrasTextBox1)
        Me.Controls.Add(Me.QuantidadevendidaTextBox1)
        Me.Controls.Add(Me.QuantdadeestoqueTextBox1)
        Me.Controls.Add(Me.BaixaTextBox1)
        Me.Controls.Add(Me.QuantnoestoqueTextBox1)
        Me.Controls.Add(Me.recebecodigo)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.somado)
        Me.Controls.Add(Me.EstabelecimentoTextBox)
        Me.Controls.Add(Me.IdprodutoTextBox)
        Me.Controls.Add(Me.ProdutorecebidoTextBox)
        Me.Controls.Add(Me.PrecovendaTextBox)
        Me.Controls.Add(Me.CodbarrasTextBox)
        Me.Controls.Add(QuantidadevendidaLabel)
        Me.Controls.Add(Me.QuantidadevendidaTextBox)
        Me.Controls.Add(QuantdadeestoqueLabel)
        Me.Controls.Add(Me.QuantdadeestoqueTextBox)
        Me.Controls.Add(BaixaLabel)
        Me.Controls.Add(Me.BaixaTextBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.reimpressao)
        Me.Controls.Add(Me.idprod)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.cidadetempo)
        Me.Controls.Add(Me.nomedoproduto)
        Me.Controls.Add(Me.DataGridView14)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(IdprodutoLabel)
        Me.Controls.Add(CodbarrasLabel)
        Me.Controls.Add(ProdutorecebidoLabel)
        Me.Controls.Add(QuantnoestoqueLabel)
        Me.Controls.Add(Me.QuantnoestoqueTextBox)
        Me.Controls.Add(PrecovendaLabel)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.tba)
        Me.Controls.Add(Me.valortotal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.subtotal)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.precounitario)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.codigodoproduto)
        Me.Controls.Add(Me.DataGridView7)
        Me.Controls.Add(Me.quantidade)
        Me.Controls.Add(Me.DataGridView6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView9)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGridView5)
        Me.Controls.Add(Me.LabelValorF)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.NdoCaixaTextBox)
        Me.Controls.Add(Me.CidadeTextBox1)
        Me.Controls.Add(Me.DataGridView12)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.recebeautorizacao)
        Me.Controls.Add(Me.CNPJTextBox)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.NdoCaixaTextBox1)
        Me.Controls.Add(Me.CidadeTextBox)
        Me.Controls.Add(Me.TrecebermercadoriasDataGridView)
        Me.Controls.Add(Me.DataGridView10)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.CidadeLabel1)
        Me.Controls.Add(Me.EnderecoLabel1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label_22)
        Me.Controls.Add(Me.txtendereco)
        Me.Controls.Add(Me.Label_11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FormCaixa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "admin"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TprodutosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.ConfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Conf1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByProdToolStrip.ResumeLayout(False)
        Me.FillByProdToolStrip.PerformLayout()
        CType(Me.ImagemPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
