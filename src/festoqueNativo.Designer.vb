<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class festoqueNativo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(festoqueNativo))
        Me.TrecebermercadoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TrecebermercadoriasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FillByProdutoToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProdutorecebidoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProdutorecebidoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.btnPesquisarProd = New System.Windows.Forms.Button()
        Me.PequisarNotaToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Nota_fiscalToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Nota_fiscalToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.PCodbarrasToolStrip = New System.Windows.Forms.ToolStrip()
        Me.CodbarrasToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.CodbarrasToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.btnPesquisarCod = New System.Windows.Forms.Button()
        Me.btnpnota = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.idproduto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codbarras = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrecebermercadoriasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnlimpar = New System.Windows.Forms.Button()
        Me.editar = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByProdutoToolStrip.SuspendLayout()
        Me.PequisarNotaToolStrip.SuspendLayout()
        Me.PCodbarrasToolStrip.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.Image = My.Resources.Resources.error1
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(519, 602)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(164, 37)
        Me.Button1.TabIndex = 97
        Me.Button1.Text = "Fechar Janela"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'FillByProdutoToolStrip
        '
        Me.FillByProdutoToolStrip.BackColor = System.Drawing.Color.AliceBlue
        Me.FillByProdutoToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FillByProdutoToolStrip.CanOverflow = False
        Me.FillByProdutoToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByProdutoToolStrip.GripMargin = New System.Windows.Forms.Padding(0)
        Me.FillByProdutoToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FillByProdutoToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProdutorecebidoToolStripLabel, Me.ProdutorecebidoToolStripTextBox})
        Me.FillByProdutoToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.FillByProdutoToolStrip.Location = New System.Drawing.Point(34, 43)
        Me.FillByProdutoToolStrip.Name = "FillByProdutoToolStrip"
        Me.FillByProdutoToolStrip.Padding = New System.Windows.Forms.Padding(0)
        Me.FillByProdutoToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.FillByProdutoToolStrip.ShowItemToolTips = False
        Me.FillByProdutoToolStrip.Size = New System.Drawing.Size(194, 53)
        Me.FillByProdutoToolStrip.Stretch = True
        Me.FillByProdutoToolStrip.TabIndex = 125
        Me.FillByProdutoToolStrip.Text = "FillByProdutoToolStrip"
        '
        'ProdutorecebidoToolStripLabel
        '
        Me.ProdutorecebidoToolStripLabel.Name = "ProdutorecebidoToolStripLabel"
        Me.ProdutorecebidoToolStripLabel.Size = New System.Drawing.Size(193, 15)
        Me.ProdutorecebidoToolStripLabel.Text = "Pesquisar por nome do  Produto:"
        '
        'ProdutorecebidoToolStripTextBox
        '
        Me.ProdutorecebidoToolStripTextBox.Margin = New System.Windows.Forms.Padding(5)
        Me.ProdutorecebidoToolStripTextBox.Name = "ProdutorecebidoToolStripTextBox"
        Me.ProdutorecebidoToolStripTextBox.Size = New System.Drawing.Size(183, 23)
        '
        'btnPesquisarProd
        '
        Me.btnPesquisarProd.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnPesquisarProd.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnPesquisarProd.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnPesquisarProd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnPesquisarProd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPesquisarProd.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnPesquisarProd.Location = New System.Drawing.Point(66, 113)
        Me.btnPesquisarProd.Name = "btnPesquisarProd"
        Me.btnPesquisarProd.Size = New System.Drawing.Size(153, 41)
        Me.btnPesquisarProd.TabIndex = 2
        Me.btnPesquisarProd.Text = "Encontrar Produto por Nome"
        Me.btnPesquisarProd.UseVisualStyleBackColor = False
        '
        'PequisarNotaToolStrip
        '
        Me.PequisarNotaToolStrip.BackColor = System.Drawing.Color.AliceBlue
        Me.PequisarNotaToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.PequisarNotaToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PequisarNotaToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Nota_fiscalToolStripLabel, Me.Nota_fiscalToolStripTextBox})
        Me.PequisarNotaToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.PequisarNotaToolStrip.Location = New System.Drawing.Point(35, 43)
        Me.PequisarNotaToolStrip.Name = "PequisarNotaToolStrip"
        Me.PequisarNotaToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.PequisarNotaToolStrip.Size = New System.Drawing.Size(195, 53)
        Me.PequisarNotaToolStrip.TabIndex = 128
        Me.PequisarNotaToolStrip.Text = "PequisarNotaToolStrip"
        '
        'Nota_fiscalToolStripLabel
        '
        Me.Nota_fiscalToolStripLabel.Name = "Nota_fiscalToolStripLabel"
        Me.Nota_fiscalToolStripLabel.Size = New System.Drawing.Size(193, 15)
        Me.Nota_fiscalToolStripLabel.Text = "Pesquisar por nº da Nota Fiscal:   "
        '
        'Nota_fiscalToolStripTextBox
        '
        Me.Nota_fiscalToolStripTextBox.Margin = New System.Windows.Forms.Padding(5)
        Me.Nota_fiscalToolStripTextBox.Name = "Nota_fiscalToolStripTextBox"
        Me.Nota_fiscalToolStripTextBox.Size = New System.Drawing.Size(183, 23)
        '
        'PCodbarrasToolStrip
        '
        Me.PCodbarrasToolStrip.BackColor = System.Drawing.Color.AliceBlue
        Me.PCodbarrasToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.PCodbarrasToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PCodbarrasToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CodbarrasToolStripLabel, Me.CodbarrasToolStripTextBox})
        Me.PCodbarrasToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.PCodbarrasToolStrip.Location = New System.Drawing.Point(36, 43)
        Me.PCodbarrasToolStrip.Name = "PCodbarrasToolStrip"
        Me.PCodbarrasToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.PCodbarrasToolStrip.Size = New System.Drawing.Size(195, 53)
        Me.PCodbarrasToolStrip.TabIndex = 129
        Me.PCodbarrasToolStrip.Text = "PCodbarrasToolStrip"
        '
        'CodbarrasToolStripLabel
        '
        Me.CodbarrasToolStripLabel.Name = "CodbarrasToolStripLabel"
        Me.CodbarrasToolStripLabel.Size = New System.Drawing.Size(193, 15)
        Me.CodbarrasToolStripLabel.Text = "Pesquisar por Código de Barras:   "
        '
        'CodbarrasToolStripTextBox
        '
        Me.CodbarrasToolStripTextBox.Margin = New System.Windows.Forms.Padding(5)
        Me.CodbarrasToolStripTextBox.Name = "CodbarrasToolStripTextBox"
        Me.CodbarrasToolStripTextBox.Size = New System.Drawing.Size(183, 23)
        '
        'btnPesquisarCod
        '
        Me.btnPesquisarCod.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnPesquisarCod.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnPesquisarCod.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnPesquisarCod.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnPesquisarCod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPesquisarCod.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnPesquisarCod.Location = New System.Drawing.Point(69, 113)
        Me.btnPesquisarCod.Name = "btnPesquisarCod"
        Me.btnPesquisarCod.Size = New System.Drawing.Size(153, 41)
        Me.btnPesquisarCod.TabIndex = 4
        Me.btnPesquisarCod.Text = "Encontrar Produto por Código"
        Me.btnPesquisarCod.UseVisualStyleBackColor = False
        '
        'btnpnota
        '
        Me.btnpnota.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnpnota.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnpnota.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnpnota.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnpnota.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnpnota.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnpnota.Location = New System.Drawing.Point(73, 113)
        Me.btnpnota.Name = "btnpnota"
        Me.btnpnota.Size = New System.Drawing.Size(153, 41)
        Me.btnpnota.TabIndex = 3
        Me.btnpnota.Text = "Encontrar Produto por Nota Fiscal"
        Me.btnpnota.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.btnPesquisarProd)
        Me.GroupBox1.Controls.Add(Me.FillByProdutoToolStrip)
        Me.GroupBox1.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(60, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(283, 169)
        Me.GroupBox1.TabIndex = 132
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Método 1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.Controls.Add(Me.PequisarNotaToolStrip)
        Me.GroupBox2.Controls.Add(Me.btnpnota)
        Me.GroupBox2.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(363, 46)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(283, 169)
        Me.GroupBox2.TabIndex = 133
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Método 2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox3.Controls.Add(Me.btnPesquisarCod)
        Me.GroupBox3.Controls.Add(Me.PCodbarrasToolStrip)
        Me.GroupBox3.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(665, 46)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(283, 169)
        Me.GroupBox3.TabIndex = 134
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Método 3"
        '
        'idproduto
        '
        Me.idproduto.DataPropertyName = "idproduto"
        Me.idproduto.HeaderText = "idproduto"
        Me.idproduto.Name = "idproduto"
        '
        'codbarras
        '
        Me.codbarras.DataPropertyName = "codbarras"
        Me.codbarras.HeaderText = "codbarras"
        Me.codbarras.Name = "codbarras"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idproduto"
        Me.DataGridViewTextBoxColumn1.HeaderText = "idproduto"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'TrecebermercadoriasDataGridView
        '
        Me.TrecebermercadoriasDataGridView.AllowUserToAddRows = False
        Me.TrecebermercadoriasDataGridView.AllowUserToDeleteRows = False
        Me.TrecebermercadoriasDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrecebermercadoriasDataGridView.AutoGenerateColumns = False
        Me.TrecebermercadoriasDataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.TrecebermercadoriasDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 11.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TrecebermercadoriasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TrecebermercadoriasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrecebermercadoriasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn4})
        Me.TrecebermercadoriasDataGridView.DataSource = Me.TrecebermercadoriasBindingSource
        Me.TrecebermercadoriasDataGridView.EnableHeadersVisualStyles = False
        Me.TrecebermercadoriasDataGridView.Location = New System.Drawing.Point(4, 269)
        Me.TrecebermercadoriasDataGridView.Name = "TrecebermercadoriasDataGridView"
        Me.TrecebermercadoriasDataGridView.ReadOnly = True
        Me.TrecebermercadoriasDataGridView.RowHeadersVisible = False
        Me.TrecebermercadoriasDataGridView.Size = New System.Drawing.Size(999, 311)
        Me.TrecebermercadoriasDataGridView.TabIndex = 134
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "idproduto"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Id do Produto"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "nota fiscal"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nota Fiscal"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "lote"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Lote"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "validade"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Validade"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 130
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "codbarras"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Cód de Barras"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 95
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "produtorecebido"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nome do Produto"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Quant. Comprada"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "precocompra"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Preço Compra"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "precovenda"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Preço Venda"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "datacompra"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Data Compra"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 130
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "quantidadevendida"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Quant. Vendida"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Em Estoque"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 75
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "fornecedor"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Fornecedor"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Franklin Gothic Demi", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(359, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(273, 23)
        Me.Label5.TabIndex = 135
        Me.Label5.Text = "Escolha um Método de Pesquisa"
        '
        'btnlimpar
        '
        Me.btnlimpar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnlimpar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnlimpar.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnlimpar.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnlimpar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnlimpar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnlimpar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnlimpar.Image = My.Resources.Resources.delete
        Me.btnlimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnlimpar.Location = New System.Drawing.Point(342, 602)
        Me.btnlimpar.Name = "btnlimpar"
        Me.btnlimpar.Size = New System.Drawing.Size(164, 37)
        Me.btnlimpar.TabIndex = 127
        Me.btnlimpar.Text = "Limpar Consulta"
        Me.btnlimpar.UseVisualStyleBackColor = False
        '
        'editar
        '
        Me.editar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.editar.BackColor = System.Drawing.Color.LightSkyBlue
        Me.editar.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.editar.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.editar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.editar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.editar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.editar.Location = New System.Drawing.Point(425, 226)
        Me.editar.Name = "editar"
        Me.editar.Size = New System.Drawing.Size(172, 38)
        Me.editar.TabIndex = 136
        Me.editar.Text = "Editar ou Excluir Este Produto"
        Me.editar.UseVisualStyleBackColor = False
        Me.editar.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(198, 67)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 20)
        Me.TextBox1.TabIndex = 138
        Me.TextBox1.Visible = False
        '
        'festoqueNativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1008, 662)
        Me.Controls.Add(Me.editar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TrecebermercadoriasDataGridView)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnlimpar)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "festoqueNativo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Gerenciamento - Pesquisar Produto"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByProdutoToolStrip.ResumeLayout(False)
        Me.FillByProdutoToolStrip.PerformLayout()
        Me.PequisarNotaToolStrip.ResumeLayout(False)
        Me.PequisarNotaToolStrip.PerformLayout()
        Me.PCodbarrasToolStrip.ResumeLayout(False)
        Me.PCodbarrasToolStrip.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TrecebermercadoriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrecebermercadoriasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ProdutorecebidoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ProdutorecebidoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnPesquisarProd As System.Windows.Forms.Button
    Friend WithEvents btnlimpar As System.Windows.Forms.Button
    Friend WithEvents PequisarNotaToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Nota_fiscalToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Nota_fiscalToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents PCodbarrasToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents CodbarrasToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CodbarrasToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnPesquisarCod As System.Windows.Forms.Button
    Friend WithEvents btnpnota As System.Windows.Forms.Button
    Friend WithEvents FillByProdutoToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents idproduto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codbarras As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TrecebermercadoriasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents editar As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
