<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class produto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(produto))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim QuantdadeestoqueLabel As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TrecebermercadoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrecebermercadoriasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.FillByProdToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ProdutorecebidoToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ProdutorecebidoToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByProdToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.QuantdadeestoqueTextBox = New System.Windows.Forms.TextBox()
        Me.QuantBaixa = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BaixaTextBox = New System.Windows.Forms.TextBox()
        Me.ProdutorecebidoTextBox = New System.Windows.Forms.TextBox()
        Me.valorbaixa = New System.Windows.Forms.TextBox()
        Me.PrecocompraTextBox = New System.Windows.Forms.TextBox()
        Me.quantnova = New System.Windows.Forms.TextBox()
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
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.confirmarexclusao = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        QuantdadeestoqueLabel = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByProdToolStrip.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QuantdadeestoqueLabel
        '
        QuantdadeestoqueLabel.AutoSize = True
        QuantdadeestoqueLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        QuantdadeestoqueLabel.Location = New System.Drawing.Point(12, 32)
        QuantdadeestoqueLabel.Name = "QuantdadeestoqueLabel"
        QuantdadeestoqueLabel.Size = New System.Drawing.Size(137, 15)
        QuantdadeestoqueLabel.TabIndex = 103
        QuantdadeestoqueLabel.Text = "Quantidade em Estoque:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Label8.Location = New System.Drawing.Point(21, 70)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(128, 15)
        Label8.TabIndex = 103
        Label8.Text = "Quantidade para Baixa:"
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'FillByProdToolStrip
        '
        Me.FillByProdToolStrip.BackColor = System.Drawing.Color.AliceBlue
        Me.FillByProdToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByProdToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.FillByProdToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProdutorecebidoToolStripLabel, Me.ProdutorecebidoToolStripTextBox, Me.FillByProdToolStripButton, Me.ToolStripButton1})
        Me.FillByProdToolStrip.Location = New System.Drawing.Point(184, 17)
        Me.FillByProdToolStrip.Name = "FillByProdToolStrip"
        Me.FillByProdToolStrip.Size = New System.Drawing.Size(574, 40)
        Me.FillByProdToolStrip.TabIndex = 2
        Me.FillByProdToolStrip.Text = "FillByProdToolStrip"
        '
        'ProdutorecebidoToolStripLabel
        '
        Me.ProdutorecebidoToolStripLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 10.0!)
        Me.ProdutorecebidoToolStripLabel.Name = "ProdutorecebidoToolStripLabel"
        Me.ProdutorecebidoToolStripLabel.Size = New System.Drawing.Size(145, 37)
        Me.ProdutorecebidoToolStripLabel.Text = "Baixa de Estoque em:"
        '
        'ProdutorecebidoToolStripTextBox
        '
        Me.ProdutorecebidoToolStripTextBox.BackColor = System.Drawing.Color.White
        Me.ProdutorecebidoToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProdutorecebidoToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.ProdutorecebidoToolStripTextBox.Margin = New System.Windows.Forms.Padding(0)
        Me.ProdutorecebidoToolStripTextBox.Name = "ProdutorecebidoToolStripTextBox"
        Me.ProdutorecebidoToolStripTextBox.Size = New System.Drawing.Size(180, 40)
        '
        'FillByProdToolStripButton
        '
        Me.FillByProdToolStripButton.BackColor = System.Drawing.Color.LightSkyBlue
        Me.FillByProdToolStripButton.Image = CType(resources.GetObject("FillByProdToolStripButton.Image"), System.Drawing.Image)
        Me.FillByProdToolStripButton.Margin = New System.Windows.Forms.Padding(5)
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
        Me.ToolStripButton1.Margin = New System.Windows.Forms.Padding(5)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Padding = New System.Windows.Forms.Padding(5)
        Me.ToolStripButton1.Size = New System.Drawing.Size(108, 30)
        Me.ToolStripButton1.Text = "Limpar Busca"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label1.Location = New System.Drawing.Point(36, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 54)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label2.Location = New System.Drawing.Point(754, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 54)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Label1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label3.Location = New System.Drawing.Point(168, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(621, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "dfdfddfdddddddddddddddsdsrttytwewrsdsd sfsd sdfsfs fdf sdfdfs aa adsfdfddsds ew trretreddd"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label4.Location = New System.Drawing.Point(174, -55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(699, 54)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "fdfdfffffffffffffffffytyrytrytryffffffasdr"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Me.Label5.Location = New System.Drawing.Point(303, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(321, 20)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Produtos que atendem ao seu critério de busca:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.AliceBlue
        Me.Label6.Location = New System.Drawing.Point(162, -37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(634, 54)
        Me.Label6.TabIndex = 102
        Me.Label6.Text = "dfdfddfdddddddddddddddddd"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(252, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(414, 20)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "Sua busca não encontrou produtos compatíveis com o critério"
        '
        'QuantdadeestoqueTextBox
        '
        Me.QuantdadeestoqueTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.QuantdadeestoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "quantdadeestoque", True))
        Me.QuantdadeestoqueTextBox.Location = New System.Drawing.Point(152, 29)
        Me.QuantdadeestoqueTextBox.Name = "QuantdadeestoqueTextBox"
        Me.QuantdadeestoqueTextBox.ReadOnly = True
        Me.QuantdadeestoqueTextBox.Size = New System.Drawing.Size(122, 24)
        Me.QuantdadeestoqueTextBox.TabIndex = 104
        '
        'QuantBaixa
        '
        Me.QuantBaixa.Location = New System.Drawing.Point(152, 67)
        Me.QuantBaixa.Name = "QuantBaixa"
        Me.QuantBaixa.Size = New System.Drawing.Size(121, 24)
        Me.QuantBaixa.TabIndex = 105
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.QuantBaixa)
        Me.GroupBox2.Controls.Add(QuantdadeestoqueLabel)
        Me.GroupBox2.Controls.Add(Me.QuantdadeestoqueTextBox)
        Me.GroupBox2.Controls.Add(Label8)
        Me.GroupBox2.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(576, 371)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(285, 111)
        Me.GroupBox2.TabIndex = 106
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Valores para Baixa de Estoque"
        '
        'BaixaTextBox
        '
        Me.BaixaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "baixa", True))
        Me.BaixaTextBox.Location = New System.Drawing.Point(409, 456)
        Me.BaixaTextBox.Name = "BaixaTextBox"
        Me.BaixaTextBox.Size = New System.Drawing.Size(51, 20)
        Me.BaixaTextBox.TabIndex = 111
        '
        'ProdutorecebidoTextBox
        '
        Me.ProdutorecebidoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "produtorecebido", True))
        Me.ProdutorecebidoTextBox.Location = New System.Drawing.Point(389, 412)
        Me.ProdutorecebidoTextBox.Name = "ProdutorecebidoTextBox"
        Me.ProdutorecebidoTextBox.Size = New System.Drawing.Size(74, 20)
        Me.ProdutorecebidoTextBox.TabIndex = 107
        '
        'valorbaixa
        '
        Me.valorbaixa.Location = New System.Drawing.Point(434, 457)
        Me.valorbaixa.Name = "valorbaixa"
        Me.valorbaixa.Size = New System.Drawing.Size(95, 20)
        Me.valorbaixa.TabIndex = 108
        '
        'PrecocompraTextBox
        '
        Me.PrecocompraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "precocompra", True))
        Me.PrecocompraTextBox.Location = New System.Drawing.Point(389, 457)
        Me.PrecocompraTextBox.Name = "PrecocompraTextBox"
        Me.PrecocompraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PrecocompraTextBox.TabIndex = 109
        '
        'quantnova
        '
        Me.quantnova.Location = New System.Drawing.Point(454, 412)
        Me.quantnova.Name = "quantnova"
        Me.quantnova.Size = New System.Drawing.Size(75, 20)
        Me.quantnova.TabIndex = 110
        '
        'TrecebermercadoriasDataGridView
        '
        Me.TrecebermercadoriasDataGridView.AllowUserToAddRows = False
        Me.TrecebermercadoriasDataGridView.AllowUserToDeleteRows = False
        Me.TrecebermercadoriasDataGridView.AutoGenerateColumns = False
        Me.TrecebermercadoriasDataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.TrecebermercadoriasDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 11.0!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TrecebermercadoriasDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.TrecebermercadoriasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrecebermercadoriasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.TrecebermercadoriasDataGridView.DataSource = Me.TrecebermercadoriasBindingSource
        Me.TrecebermercadoriasDataGridView.EnableHeadersVisualStyles = False
        Me.TrecebermercadoriasDataGridView.Location = New System.Drawing.Point(7, 101)
        Me.TrecebermercadoriasDataGridView.Name = "TrecebermercadoriasDataGridView"
        Me.TrecebermercadoriasDataGridView.ReadOnly = True
        Me.TrecebermercadoriasDataGridView.RowHeadersVisible = False
        Me.TrecebermercadoriasDataGridView.Size = New System.Drawing.Size(924, 252)
        Me.TrecebermercadoriasDataGridView.TabIndex = 110
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idproduto"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nota fiscal"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nota Fiscal"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fornecedor"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Fornecedor"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "produtorecebido"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Produto"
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
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 80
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
        Me.DataGridViewTextBoxColumn8.HeaderText = "Entrada"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "datacompra"
        Me.DataGridViewTextBoxColumn9.HeaderText = "datacompra"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "codbarras"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Cód Barras"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 90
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
        Me.DataGridViewTextBoxColumn12.HeaderText = "quantidadevendida"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 90
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Em Estoque"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 75
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn14.HeaderText = "status"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 70
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "baixa"
        Me.DataGridViewTextBoxColumn15.HeaderText = "baixa"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 70
        '
        'confirmarexclusao
        '
        Me.confirmarexclusao.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.confirmarexclusao.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.confirmarexclusao.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.confirmarexclusao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.confirmarexclusao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.confirmarexclusao.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.confirmarexclusao.Image = My.Resources.Resources.tick
        Me.confirmarexclusao.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.confirmarexclusao.Location = New System.Drawing.Point(362, 401)
        Me.confirmarexclusao.Name = "confirmarexclusao"
        Me.confirmarexclusao.Size = New System.Drawing.Size(172, 41)
        Me.confirmarexclusao.TabIndex = 101
        Me.confirmarexclusao.Text = "Confirmar Baixa de Estoque do Item selecionado"
        Me.confirmarexclusao.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.confirmarexclusao.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button3.Image = My.Resources.Resources.error1
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(361, 448)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(172, 37)
        Me.Button3.TabIndex = 100
        Me.Button3.Text = "Fechar Janela"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'produto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(934, 493)
        Me.ControlBox = False
        Me.Controls.Add(Me.TrecebermercadoriasDataGridView)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.confirmarexclusao)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FillByProdToolStrip)
        Me.Controls.Add(Me.quantnova)
        Me.Controls.Add(Me.PrecocompraTextBox)
        Me.Controls.Add(Me.valorbaixa)
        Me.Controls.Add(Me.ProdutorecebidoTextBox)
        Me.Controls.Add(Me.BaixaTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(950, 532)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 532)
        Me.Name = "produto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                                                                Sistema de Gerenciamento - Baixa de Estoque"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByProdToolStrip.ResumeLayout(False)
        Me.FillByProdToolStrip.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TrecebermercadoriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrecebermercadoriasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FillByProdToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ProdutorecebidoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ProdutorecebidoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByProdToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents confirmarexclusao As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents QuantdadeestoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantBaixa As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ProdutorecebidoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents valorbaixa As System.Windows.Forms.TextBox
    Friend WithEvents PrecocompraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents quantnova As System.Windows.Forms.TextBox
    Friend WithEvents TrecebermercadoriasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BaixaTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
