<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class produtoEd
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DatagridStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim IdprodutoLabel As System.Windows.Forms.Label
        Dim Nota_fiscalLabel As System.Windows.Forms.Label
        Dim FornecedorLabel As System.Windows.Forms.Label
        Dim ProdutorecebidoLabel As System.Windows.Forms.Label
        Dim ValidadeLabel As System.Windows.Forms.Label
        Dim PrecocompraLabel As System.Windows.Forms.Label
        Dim PrecovendaLabel As System.Windows.Forms.Label
        Dim QuantidadecompradaLabel As System.Windows.Forms.Label
        Dim DatacompraLabel As System.Windows.Forms.Label
        Dim CodbarrasLabel As System.Windows.Forms.Label
        Dim LoteLabel As System.Windows.Forms.Label
        Dim QuantidadevendidaLabel As System.Windows.Forms.Label
        Dim QuantdadeestoqueLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(produtoEd))
        Me.TrecebermercadoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TrecebermercadoriasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.TrecebermercadoriasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.salvar = New System.Windows.Forms.Button()
        Me.IdprodutoTextBox = New System.Windows.Forms.TextBox()
        Me.Nota_fiscalTextBox = New System.Windows.Forms.TextBox()
        Me.FornecedorTextBox = New System.Windows.Forms.TextBox()
        Me.ProdutorecebidoTextBox = New System.Windows.Forms.TextBox()
        Me.ValidadeDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PrecocompraTextBox = New System.Windows.Forms.TextBox()
        Me.PrecovendaTextBox = New System.Windows.Forms.TextBox()
        Me.QuantidadecompradaTextBox = New System.Windows.Forms.TextBox()
        Me.DatacompraDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CodbarrasTextBox = New System.Windows.Forms.TextBox()
        Me.LoteTextBox = New System.Windows.Forms.TextBox()
        Me.QuantidadevendidaTextBox = New System.Windows.Forms.TextBox()
        Me.QuantdadeestoqueTextBox = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.TfornecedoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TfornecedoresTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfornecedoresTableAdapter()
        Me.EmpresaComboBox = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        IdprodutoLabel = New System.Windows.Forms.Label()
        Nota_fiscalLabel = New System.Windows.Forms.Label()
        FornecedorLabel = New System.Windows.Forms.Label()
        ProdutorecebidoLabel = New System.Windows.Forms.Label()
        ValidadeLabel = New System.Windows.Forms.Label()
        PrecocompraLabel = New System.Windows.Forms.Label()
        PrecovendaLabel = New System.Windows.Forms.Label()
        QuantidadecompradaLabel = New System.Windows.Forms.Label()
        DatacompraLabel = New System.Windows.Forms.Label()
        CodbarrasLabel = New System.Windows.Forms.Label()
        LoteLabel = New System.Windows.Forms.Label()
        QuantidadevendidaLabel = New System.Windows.Forms.Label()
        QuantdadeestoqueLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TfornecedoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdprodutoLabel
        '
        IdprodutoLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        IdprodutoLabel.AutoSize = True
        IdprodutoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        IdprodutoLabel.Location = New System.Drawing.Point(245, 76)
        IdprodutoLabel.Name = "IdprodutoLabel"
        IdprodutoLabel.Size = New System.Drawing.Size(177, 20)
        IdprodutoLabel.TabIndex = 97
        IdprodutoLabel.Text = "Id do Produto no Sistema:"
        '
        'Nota_fiscalLabel
        '
        Nota_fiscalLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Nota_fiscalLabel.AutoSize = True
        Nota_fiscalLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Nota_fiscalLabel.Location = New System.Drawing.Point(80, 151)
        Nota_fiscalLabel.Name = "Nota_fiscalLabel"
        Nota_fiscalLabel.Size = New System.Drawing.Size(104, 20)
        Nota_fiscalLabel.TabIndex = 99
        Nota_fiscalLabel.Text = "Nota Fiscal nº:"
        '
        'FornecedorLabel
        '
        FornecedorLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        FornecedorLabel.AutoSize = True
        FornecedorLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        FornecedorLabel.Location = New System.Drawing.Point(97, 183)
        FornecedorLabel.Name = "FornecedorLabel"
        FornecedorLabel.Size = New System.Drawing.Size(87, 20)
        FornecedorLabel.TabIndex = 101
        FornecedorLabel.Text = "Fornecedor:"
        '
        'ProdutorecebidoLabel
        '
        ProdutorecebidoLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        ProdutorecebidoLabel.AutoSize = True
        ProdutorecebidoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        ProdutorecebidoLabel.Location = New System.Drawing.Point(403, 16)
        ProdutorecebidoLabel.Name = "ProdutorecebidoLabel"
        ProdutorecebidoLabel.Size = New System.Drawing.Size(203, 20)
        ProdutorecebidoLabel.TabIndex = 103
        ProdutorecebidoLabel.Text = "Nome do Produto no Sistema:"
        '
        'ValidadeLabel
        '
        ValidadeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        ValidadeLabel.AutoSize = True
        ValidadeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        ValidadeLabel.Location = New System.Drawing.Point(520, 277)
        ValidadeLabel.Name = "ValidadeLabel"
        ValidadeLabel.Size = New System.Drawing.Size(124, 20)
        ValidadeLabel.TabIndex = 105
        ValidadeLabel.Text = "Data de Validade:"
        '
        'PrecocompraLabel
        '
        PrecocompraLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        PrecocompraLabel.AutoSize = True
        PrecocompraLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        PrecocompraLabel.Location = New System.Drawing.Point(519, 143)
        PrecocompraLabel.Name = "PrecocompraLabel"
        PrecocompraLabel.Size = New System.Drawing.Size(125, 20)
        PrecocompraLabel.TabIndex = 107
        PrecocompraLabel.Text = "Preco de Compra:"
        '
        'PrecovendaLabel
        '
        PrecovendaLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        PrecovendaLabel.AutoSize = True
        PrecovendaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        PrecovendaLabel.Location = New System.Drawing.Point(516, 176)
        PrecovendaLabel.Name = "PrecovendaLabel"
        PrecovendaLabel.Size = New System.Drawing.Size(128, 20)
        PrecovendaLabel.TabIndex = 109
        PrecovendaLabel.Text = "Preco para Venda:"
        '
        'QuantidadecompradaLabel
        '
        QuantidadecompradaLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        QuantidadecompradaLabel.AutoSize = True
        QuantidadecompradaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        QuantidadecompradaLabel.Location = New System.Drawing.Point(26, 278)
        QuantidadecompradaLabel.Name = "QuantidadecompradaLabel"
        QuantidadecompradaLabel.Size = New System.Drawing.Size(158, 20)
        QuantidadecompradaLabel.TabIndex = 111
        QuantidadecompradaLabel.Text = "Quantidade Comprada:"
        '
        'DatacompraLabel
        '
        DatacompraLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        DatacompraLabel.AutoSize = True
        DatacompraLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        DatacompraLabel.Location = New System.Drawing.Point(526, 245)
        DatacompraLabel.Name = "DatacompraLabel"
        DatacompraLabel.Size = New System.Drawing.Size(118, 20)
        DatacompraLabel.TabIndex = 113
        DatacompraLabel.Text = "Data de Compra:"
        '
        'CodbarrasLabel
        '
        CodbarrasLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        CodbarrasLabel.AutoSize = True
        CodbarrasLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CodbarrasLabel.Location = New System.Drawing.Point(59, 215)
        CodbarrasLabel.Name = "CodbarrasLabel"
        CodbarrasLabel.Size = New System.Drawing.Size(125, 20)
        CodbarrasLabel.TabIndex = 115
        CodbarrasLabel.Text = "Código de Barras:"
        '
        'LoteLabel
        '
        LoteLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        LoteLabel.AutoSize = True
        LoteLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        LoteLabel.Location = New System.Drawing.Point(65, 245)
        LoteLabel.Name = "LoteLabel"
        LoteLabel.Size = New System.Drawing.Size(119, 20)
        LoteLabel.TabIndex = 117
        LoteLabel.Text = "Lote Fabricação:"
        '
        'QuantidadevendidaLabel
        '
        QuantidadevendidaLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        QuantidadevendidaLabel.AutoSize = True
        QuantidadevendidaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        QuantidadevendidaLabel.Location = New System.Drawing.Point(500, 211)
        QuantidadevendidaLabel.Name = "QuantidadevendidaLabel"
        QuantidadevendidaLabel.Size = New System.Drawing.Size(144, 20)
        QuantidadevendidaLabel.TabIndex = 119
        QuantidadevendidaLabel.Text = "Quantidade Vendida:"
        '
        'QuantdadeestoqueLabel
        '
        QuantdadeestoqueLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        QuantdadeestoqueLabel.AutoSize = True
        QuantdadeestoqueLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        QuantdadeestoqueLabel.Location = New System.Drawing.Point(521, 76)
        QuantdadeestoqueLabel.Name = "QuantdadeestoqueLabel"
        QuantdadeestoqueLabel.Size = New System.Drawing.Size(169, 20)
        QuantdadeestoqueLabel.TabIndex = 121
        QuantdadeestoqueLabel.Text = "Quantidade em Estoque:"
        '
        'StatusLabel
        '
        StatusLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        StatusLabel.AutoSize = True
        StatusLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        StatusLabel.Location = New System.Drawing.Point(740, 4)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(135, 20)
        StatusLabel.TabIndex = 123
        StatusLabel.Text = "Status da Validade:"
        StatusLabel.Visible = False
        '
        'TrecebermercadoriasBindingSource
        '
        Me.TrecebermercadoriasBindingSource.DataMember = "trecebermercadorias"
        Me.TrecebermercadoriasBindingSource.DataSource = Me.SistemaDataSet
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TrecebermercadoriasTableAdapter
        '
        Me.TrecebermercadoriasTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.trecebermercadoriasTableAdapter = Me.TrecebermercadoriasTableAdapter
        Me.TableAdapterManager.tvendas2TableAdapter = Nothing
        Me.TableAdapterManager.tvendasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usuariosTableAdapter = Nothing
        '
        'TrecebermercadoriasDataGridView
        '
        Me.TrecebermercadoriasDataGridView.AllowUserToAddRows = False
        Me.TrecebermercadoriasDataGridView.AllowUserToDeleteRows = False
        Me.TrecebermercadoriasDataGridView.AllowUserToResizeColumns = False
        Me.TrecebermercadoriasDataGridView.AllowUserToResizeRows = False
        Me.TrecebermercadoriasDataGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrecebermercadoriasDataGridView.AutoGenerateColumns = False
        Me.TrecebermercadoriasDataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.TrecebermercadoriasDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DatagridStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DatagridStyle1.BackColor = System.Drawing.SystemColors.Control
        DatagridStyle1.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.25!)
        DatagridStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DatagridStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DatagridStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DatagridStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TrecebermercadoriasDataGridView.ColumnHeadersDefaultCellStyle = DatagridStyle1
        Me.TrecebermercadoriasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrecebermercadoriasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.TrecebermercadoriasDataGridView.DataSource = Me.TrecebermercadoriasBindingSource
        Me.TrecebermercadoriasDataGridView.EnableHeadersVisualStyles = False
        Me.TrecebermercadoriasDataGridView.Location = New System.Drawing.Point(24, 372)
        Me.TrecebermercadoriasDataGridView.Name = "TrecebermercadoriasDataGridView"
        Me.TrecebermercadoriasDataGridView.ReadOnly = True
        Me.TrecebermercadoriasDataGridView.RowHeadersVisible = False
        Me.TrecebermercadoriasDataGridView.Size = New System.Drawing.Size(974, 226)
        Me.TrecebermercadoriasDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idproduto"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Id Produto"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nota fiscal"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nota Fiscal"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fornecedor"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Fornecedor"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "produtorecebido"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Nome do Produto"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "validade"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Validade"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "precocompra"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Preço Compra"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "precovenda"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Preço Venda"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 90
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Quant. Comprada"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "datacompra"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Data Compra"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 120
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "codbarras"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Cód Barras"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 95
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "lote"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Lote"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 75
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "quantidadevendida"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Quant Vendida"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Em Estoque"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 70
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 90
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.Image = My.Resources.Resources.error1
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(407, 615)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(163, 37)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "  Fechar Janela"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'salvar
        '
        Me.salvar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.salvar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.salvar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salvar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.salvar.Image = My.Resources.Resources.script_edit
        Me.salvar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.salvar.Location = New System.Drawing.Point(484, 317)
        Me.salvar.Name = "salvar"
        Me.salvar.Size = New System.Drawing.Size(180, 37)
        Me.salvar.TabIndex = 12
        Me.salvar.Text = "Alterar Produto Selecionado"
        Me.salvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salvar.UseVisualStyleBackColor = False
        '
        'IdprodutoTextBox
        '
        Me.IdprodutoTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IdprodutoTextBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.IdprodutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "idproduto", True))
        Me.IdprodutoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.IdprodutoTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.IdprodutoTextBox.Location = New System.Drawing.Point(249, 99)
        Me.IdprodutoTextBox.Name = "IdprodutoTextBox"
        Me.IdprodutoTextBox.ReadOnly = True
        Me.IdprodutoTextBox.Size = New System.Drawing.Size(252, 27)
        Me.IdprodutoTextBox.TabIndex = 98
        '
        'Nota_fiscalTextBox
        '
        Me.Nota_fiscalTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Nota_fiscalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "nota fiscal", True))
        Me.Nota_fiscalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.Nota_fiscalTextBox.Location = New System.Drawing.Point(181, 148)
        Me.Nota_fiscalTextBox.Name = "Nota_fiscalTextBox"
        Me.Nota_fiscalTextBox.Size = New System.Drawing.Size(252, 24)
        Me.Nota_fiscalTextBox.TabIndex = 2
        '
        'FornecedorTextBox
        '
        Me.FornecedorTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FornecedorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "fornecedor", True))
        Me.FornecedorTextBox.Location = New System.Drawing.Point(204, 183)
        Me.FornecedorTextBox.Name = "FornecedorTextBox"
        Me.FornecedorTextBox.ReadOnly = True
        Me.FornecedorTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FornecedorTextBox.TabIndex = 900
        '
        'ProdutorecebidoTextBox
        '
        Me.ProdutorecebidoTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProdutorecebidoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "produtorecebido", True))
        Me.ProdutorecebidoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProdutorecebidoTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.ProdutorecebidoTextBox.Location = New System.Drawing.Point(276, 36)
        Me.ProdutorecebidoTextBox.Name = "ProdutorecebidoTextBox"
        Me.ProdutorecebidoTextBox.Size = New System.Drawing.Size(441, 27)
        Me.ProdutorecebidoTextBox.TabIndex = 1
        '
        'ValidadeDateTimePicker
        '
        Me.ValidadeDateTimePicker.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ValidadeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrecebermercadoriasBindingSource, "validade", True))
        Me.ValidadeDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ValidadeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ValidadeDateTimePicker.Location = New System.Drawing.Point(641, 273)
        Me.ValidadeDateTimePicker.Name = "ValidadeDateTimePicker"
        Me.ValidadeDateTimePicker.Size = New System.Drawing.Size(252, 24)
        Me.ValidadeDateTimePicker.TabIndex = 11
        Me.ValidadeDateTimePicker.Value = New Date(2016, 10, 27, 0, 0, 0, 0)
        '
        'PrecocompraTextBox
        '
        Me.PrecocompraTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PrecocompraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "precocompra", True))
        Me.PrecocompraTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.PrecocompraTextBox.Location = New System.Drawing.Point(641, 140)
        Me.PrecocompraTextBox.Name = "PrecocompraTextBox"
        Me.PrecocompraTextBox.Size = New System.Drawing.Size(252, 24)
        Me.PrecocompraTextBox.TabIndex = 7
        '
        'PrecovendaTextBox
        '
        Me.PrecovendaTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PrecovendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "precovenda", True))
        Me.PrecovendaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.PrecovendaTextBox.Location = New System.Drawing.Point(641, 173)
        Me.PrecovendaTextBox.Name = "PrecovendaTextBox"
        Me.PrecovendaTextBox.Size = New System.Drawing.Size(252, 24)
        Me.PrecovendaTextBox.TabIndex = 8
        '
        'QuantidadecompradaTextBox
        '
        Me.QuantidadecompradaTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.QuantidadecompradaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "quantidadecomprada", True))
        Me.QuantidadecompradaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.QuantidadecompradaTextBox.Location = New System.Drawing.Point(181, 275)
        Me.QuantidadecompradaTextBox.Name = "QuantidadecompradaTextBox"
        Me.QuantidadecompradaTextBox.Size = New System.Drawing.Size(252, 24)
        Me.QuantidadecompradaTextBox.TabIndex = 6
        '
        'DatacompraDateTimePicker
        '
        Me.DatacompraDateTimePicker.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DatacompraDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrecebermercadoriasBindingSource, "datacompra", True))
        Me.DatacompraDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.DatacompraDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatacompraDateTimePicker.Location = New System.Drawing.Point(641, 241)
        Me.DatacompraDateTimePicker.Name = "DatacompraDateTimePicker"
        Me.DatacompraDateTimePicker.Size = New System.Drawing.Size(252, 24)
        Me.DatacompraDateTimePicker.TabIndex = 10
        Me.DatacompraDateTimePicker.Value = New Date(2016, 10, 27, 0, 0, 0, 0)
        '
        'CodbarrasTextBox
        '
        Me.CodbarrasTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CodbarrasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "codbarras", True))
        Me.CodbarrasTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.CodbarrasTextBox.Location = New System.Drawing.Point(181, 212)
        Me.CodbarrasTextBox.Name = "CodbarrasTextBox"
        Me.CodbarrasTextBox.Size = New System.Drawing.Size(252, 24)
        Me.CodbarrasTextBox.TabIndex = 4
        '
        'LoteTextBox
        '
        Me.LoteTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "lote", True))
        Me.LoteTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.LoteTextBox.Location = New System.Drawing.Point(181, 242)
        Me.LoteTextBox.Name = "LoteTextBox"
        Me.LoteTextBox.Size = New System.Drawing.Size(252, 24)
        Me.LoteTextBox.TabIndex = 5
        '
        'QuantidadevendidaTextBox
        '
        Me.QuantidadevendidaTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.QuantidadevendidaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "quantidadevendida", True))
        Me.QuantidadevendidaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.QuantidadevendidaTextBox.Location = New System.Drawing.Point(641, 208)
        Me.QuantidadevendidaTextBox.Name = "QuantidadevendidaTextBox"
        Me.QuantidadevendidaTextBox.Size = New System.Drawing.Size(252, 24)
        Me.QuantidadevendidaTextBox.TabIndex = 9
        '
        'QuantdadeestoqueTextBox
        '
        Me.QuantdadeestoqueTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.QuantdadeestoqueTextBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.QuantdadeestoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "quantdadeestoque", True))
        Me.QuantdadeestoqueTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.QuantdadeestoqueTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.QuantdadeestoqueTextBox.Location = New System.Drawing.Point(525, 99)
        Me.QuantdadeestoqueTextBox.Name = "QuantdadeestoqueTextBox"
        Me.QuantdadeestoqueTextBox.ReadOnly = True
        Me.QuantdadeestoqueTextBox.Size = New System.Drawing.Size(252, 27)
        Me.QuantdadeestoqueTextBox.TabIndex = 122
        '
        'StatusTextBox
        '
        Me.StatusTextBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StatusTextBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "status", True))
        Me.StatusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.StatusTextBox.ForeColor = System.Drawing.Color.MediumBlue
        Me.StatusTextBox.Location = New System.Drawing.Point(744, 27)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.ReadOnly = True
        Me.StatusTextBox.Size = New System.Drawing.Size(252, 27)
        Me.StatusTextBox.TabIndex = 124
        Me.StatusTextBox.Visible = False
        '
        'TfornecedoresBindingSource
        '
        Me.TfornecedoresBindingSource.DataMember = "tfornecedores"
        Me.TfornecedoresBindingSource.DataSource = Me.SistemaDataSet
        '
        'TfornecedoresTableAdapter
        '
        Me.TfornecedoresTableAdapter.ClearBeforeFill = True
        '
        'EmpresaComboBox
        '
        Me.EmpresaComboBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EmpresaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfornecedoresBindingSource, "empresa", True))
        Me.EmpresaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TrecebermercadoriasBindingSource, "fornecedor", True))
        Me.EmpresaComboBox.DataSource = Me.TfornecedoresBindingSource
        Me.EmpresaComboBox.DisplayMember = "empresa"
        Me.EmpresaComboBox.FormattingEnabled = True
        Me.EmpresaComboBox.Location = New System.Drawing.Point(321, 39)
        Me.EmpresaComboBox.Name = "EmpresaComboBox"
        Me.EmpresaComboBox.Size = New System.Drawing.Size(45, 21)
        Me.EmpresaComboBox.TabIndex = 125
        Me.EmpresaComboBox.ValueMember = "empresa"
        Me.EmpresaComboBox.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboBox1.DataSource = Me.TfornecedoresBindingSource
        Me.ComboBox1.DisplayMember = "empresa"
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(181, 180)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(252, 26)
        Me.ComboBox1.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button2.Image = My.Resources.Resources.script_delete1
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(298, 317)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 37)
        Me.Button2.TabIndex = 901
        Me.Button2.Text = "Excluir Produto Selecionado"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(344, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 20)
        Me.TextBox1.TabIndex = 902
        Me.TextBox1.Visible = False
        '
        'produtoEd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1008, 657)
        Me.Controls.Add(Me.ProdutorecebidoTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(IdprodutoLabel)
        Me.Controls.Add(Me.IdprodutoTextBox)
        Me.Controls.Add(Me.Nota_fiscalTextBox)
        Me.Controls.Add(Me.FornecedorTextBox)
        Me.Controls.Add(Me.ValidadeDateTimePicker)
        Me.Controls.Add(Me.PrecocompraTextBox)
        Me.Controls.Add(Me.PrecovendaTextBox)
        Me.Controls.Add(Me.QuantidadecompradaTextBox)
        Me.Controls.Add(Me.DatacompraDateTimePicker)
        Me.Controls.Add(Me.CodbarrasTextBox)
        Me.Controls.Add(Me.LoteTextBox)
        Me.Controls.Add(Me.QuantidadevendidaTextBox)
        Me.Controls.Add(QuantdadeestoqueLabel)
        Me.Controls.Add(Me.QuantdadeestoqueTextBox)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.salvar)
        Me.Controls.Add(Me.TrecebermercadoriasDataGridView)
        Me.Controls.Add(ProdutorecebidoLabel)
        Me.Controls.Add(Nota_fiscalLabel)
        Me.Controls.Add(FornecedorLabel)
        Me.Controls.Add(QuantidadecompradaLabel)
        Me.Controls.Add(CodbarrasLabel)
        Me.Controls.Add(LoteLabel)
        Me.Controls.Add(ValidadeLabel)
        Me.Controls.Add(PrecocompraLabel)
        Me.Controls.Add(PrecovendaLabel)
        Me.Controls.Add(DatacompraLabel)
        Me.Controls.Add(QuantidadevendidaLabel)
        Me.Controls.Add(Me.EmpresaComboBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 695)
        Me.Name = "produtoEd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Sistema de Gerenciamento - Editar ou Excluir Mercadoria no Sistema"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TfornecedoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TrecebermercadoriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrecebermercadoriasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TrecebermercadoriasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents salvar As System.Windows.Forms.Button
    Friend WithEvents IdprodutoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nota_fiscalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FornecedorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProdutorecebidoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValidadeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PrecocompraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrecovendaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantidadecompradaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatacompraDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CodbarrasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantidadevendidaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantdadeestoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TfornecedoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TfornecedoresTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfornecedoresTableAdapter
    Friend WithEvents EmpresaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
