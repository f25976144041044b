<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class conf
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
        Dim EstabelecimentoLabel As System.Windows.Forms.Label
        Dim EnderecoLabel As System.Windows.Forms.Label
        Dim CidadeLabel As System.Windows.Forms.Label
        Dim CNPJLabel As System.Windows.Forms.Label
        Dim NdoCaixaLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.ConfBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ConfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EstabelecimentoTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeTextBox = New System.Windows.Forms.TextBox()
        Me.NdoCaixaTextBox = New System.Windows.Forms.TextBox()
        Me.btnLoadImage = New System.Windows.Forms.Button()
        Me.ConfTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.confTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.ImagemPictureBox = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CNPJTextBox = New System.Windows.Forms.TextBox()
        Me.ConfDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        EstabelecimentoLabel = New System.Windows.Forms.Label()
        EnderecoLabel = New System.Windows.Forms.Label()
        CidadeLabel = New System.Windows.Forms.Label()
        CNPJLabel = New System.Windows.Forms.Label()
        NdoCaixaLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.ConfBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConfBindingNavigator.SuspendLayout()
        CType(Me.ConfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagemPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EstabelecimentoLabel
        '
        EstabelecimentoLabel.AutoSize = True
        EstabelecimentoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EstabelecimentoLabel.Location = New System.Drawing.Point(15, 103)
        EstabelecimentoLabel.Name = "EstabelecimentoLabel"
        EstabelecimentoLabel.Size = New System.Drawing.Size(185, 20)
        EstabelecimentoLabel.TabIndex = 35
        EstabelecimentoLabel.Text = "Nome do Estabelecimento:"
        '
        'EnderecoLabel
        '
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EnderecoLabel.Location = New System.Drawing.Point(15, 159)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(75, 20)
        EnderecoLabel.TabIndex = 37
        EnderecoLabel.Text = "Endereco:"
        '
        'CidadeLabel
        '
        CidadeLabel.AutoSize = True
        CidadeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CidadeLabel.Location = New System.Drawing.Point(15, 216)
        CidadeLabel.Name = "CidadeLabel"
        CidadeLabel.Size = New System.Drawing.Size(58, 20)
        CidadeLabel.TabIndex = 39
        CidadeLabel.Text = "Cidade:"
        '
        'CNPJLabel
        '
        CNPJLabel.AutoSize = True
        CNPJLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CNPJLabel.Location = New System.Drawing.Point(16, 273)
        CNPJLabel.Name = "CNPJLabel"
        CNPJLabel.Size = New System.Drawing.Size(47, 20)
        CNPJLabel.TabIndex = 41
        CNPJLabel.Text = "CNPJ:"
        '
        'NdoCaixaLabel
        '
        NdoCaixaLabel.AutoSize = True
        NdoCaixaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        NdoCaixaLabel.Location = New System.Drawing.Point(16, 44)
        NdoCaixaLabel.Name = "NdoCaixaLabel"
        NdoCaixaLabel.Size = New System.Drawing.Size(88, 20)
        NdoCaixaLabel.TabIndex = 43
        NdoCaixaLabel.Text = "Nº do Caixa:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Label2.Location = New System.Drawing.Point(102, 48)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(95, 13)
        Label2.TabIndex = 43
        Label2.Text = "(Somente Número)"
        '
        'ConfBindingNavigator
        '
        Me.ConfBindingNavigator.AddNewItem = Nothing
        Me.ConfBindingNavigator.BindingSource = Me.ConfBindingSource
        Me.ConfBindingNavigator.CountItem = Nothing
        Me.ConfBindingNavigator.DeleteItem = Nothing
        Me.ConfBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.ConfBindingNavigator.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.ConfBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ConfBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem})
        Me.ConfBindingNavigator.Location = New System.Drawing.Point(126, 351)
        Me.ConfBindingNavigator.MoveFirstItem = Nothing
        Me.ConfBindingNavigator.MoveLastItem = Nothing
        Me.ConfBindingNavigator.MoveNextItem = Nothing
        Me.ConfBindingNavigator.MovePreviousItem = Nothing
        Me.ConfBindingNavigator.Name = "ConfBindingNavigator"
        Me.ConfBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ConfBindingNavigator.Size = New System.Drawing.Size(55, 25)
        Me.ConfBindingNavigator.TabIndex = 0
        Me.ConfBindingNavigator.Text = "BindingNavigator1"
        '
        'ConfBindingSource
        '
        Me.ConfBindingSource.DataMember = "conf"
        Me.ConfBindingSource.DataSource = Me.SistemaDataSet
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 2.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 11)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button11.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button11.Location = New System.Drawing.Point(80, 355)
        Me.Button11.Name = "Button11"
        Me.Button11.Padding = New System.Windows.Forms.Padding(15, 0, 15, 0)
        Me.Button11.Size = New System.Drawing.Size(149, 42)
        Me.Button11.TabIndex = 34
        Me.Button11.Text = "Cadastrar Configurações"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(380, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "*Estas informações serão usadas pelo Sistema para criar sua Identidade Visual."
        '
        'EstabelecimentoTextBox
        '
        Me.EstabelecimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "Estabelecimento", True))
        Me.EstabelecimentoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.EstabelecimentoTextBox.Location = New System.Drawing.Point(19, 123)
        Me.EstabelecimentoTextBox.Name = "EstabelecimentoTextBox"
        Me.EstabelecimentoTextBox.Size = New System.Drawing.Size(253, 24)
        Me.EstabelecimentoTextBox.TabIndex = 36
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "Endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.EnderecoTextBox.Location = New System.Drawing.Point(19, 180)
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(253, 24)
        Me.EnderecoTextBox.TabIndex = 38
        '
        'CidadeTextBox
        '
        Me.CidadeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "Cidade", True))
        Me.CidadeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.CidadeTextBox.Location = New System.Drawing.Point(19, 237)
        Me.CidadeTextBox.Name = "CidadeTextBox"
        Me.CidadeTextBox.Size = New System.Drawing.Size(253, 24)
        Me.CidadeTextBox.TabIndex = 40
        '
        'NdoCaixaTextBox
        '
        Me.NdoCaixaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "NdoCaixa", True))
        Me.NdoCaixaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.NdoCaixaTextBox.Location = New System.Drawing.Point(19, 66)
        Me.NdoCaixaTextBox.Name = "NdoCaixaTextBox"
        Me.NdoCaixaTextBox.Size = New System.Drawing.Size(253, 24)
        Me.NdoCaixaTextBox.TabIndex = 44
        '
        'btnLoadImage
        '
        Me.btnLoadImage.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLoadImage.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLoadImage.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLoadImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadImage.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnLoadImage.Location = New System.Drawing.Point(409, 358)
        Me.btnLoadImage.Name = "btnLoadImage"
        Me.btnLoadImage.Size = New System.Drawing.Size(149, 42)
        Me.btnLoadImage.TabIndex = 46
        Me.btnLoadImage.Text = "Inserir Logomarca"
        Me.btnLoadImage.UseVisualStyleBackColor = False
        '
        'ConfTableAdapter
        '
        Me.ConfTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.conf1TableAdapter = Nothing
        Me.TableAdapterManager.confTableAdapter = Me.ConfTableAdapter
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
        Me.TableAdapterManager.usuariosTableAdapter = Nothing
        '
        'ImagemPictureBox
        '
        Me.ImagemPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagemPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.ConfBindingSource, "Imagem", True))
        Me.ImagemPictureBox.Location = New System.Drawing.Point(294, 60)
        Me.ImagemPictureBox.Name = "ImagemPictureBox"
        Me.ImagemPictureBox.Size = New System.Drawing.Size(360, 260)
        Me.ImagemPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImagemPictureBox.TabIndex = 47
        Me.ImagemPictureBox.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(360, 324)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(248, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Insira sua Logomarca antes de Cadastrar os Dados"
        '
        'CNPJTextBox
        '
        Me.CNPJTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConfBindingSource, "CNPJ", True))
        Me.CNPJTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.CNPJTextBox.Location = New System.Drawing.Point(20, 295)
        Me.CNPJTextBox.Name = "CNPJTextBox"
        Me.CNPJTextBox.Size = New System.Drawing.Size(252, 24)
        Me.CNPJTextBox.TabIndex = 49
        '
        'ConfDataGridView
        '
        Me.ConfDataGridView.AutoGenerateColumns = False
        Me.ConfDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ConfDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewImageColumn1})
        Me.ConfDataGridView.DataSource = Me.ConfBindingSource
        Me.ConfDataGridView.Location = New System.Drawing.Point(278, 35)
        Me.ConfDataGridView.Name = "ConfDataGridView"
        Me.ConfDataGridView.Size = New System.Drawing.Size(384, 122)
        Me.ConfDataGridView.TabIndex = 49
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Estabelecimento"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Estabelecimento"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Endereco"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Endereco"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cidade"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cidade"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CNPJ"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CNPJ"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "NdoCaixa"
        Me.DataGridViewTextBoxColumn5.HeaderText = "NdoCaixa"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Imagem"
        Me.DataGridViewImageColumn1.HeaderText = "Imagem"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'conf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(674, 412)
        Me.ControlBox = False
        Me.Controls.Add(Me.ConfDataGridView)
        Me.Controls.Add(Me.CNPJTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ImagemPictureBox)
        Me.Controls.Add(Me.btnLoadImage)
        Me.Controls.Add(EstabelecimentoLabel)
        Me.Controls.Add(Me.EstabelecimentoTextBox)
        Me.Controls.Add(EnderecoLabel)
        Me.Controls.Add(Me.EnderecoTextBox)
        Me.Controls.Add(CidadeLabel)
        Me.Controls.Add(Me.CidadeTextBox)
        Me.Controls.Add(CNPJLabel)
        Me.Controls.Add(Label2)
        Me.Controls.Add(NdoCaixaLabel)
        Me.Controls.Add(Me.NdoCaixaTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.ConfBindingNavigator)
        Me.Name = "conf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                      Dados do Es" & _
    "tabelecimento Comercial - Sistema de Gerenciamento"
        CType(Me.ConfBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfBindingNavigator.ResumeLayout(False)
        Me.ConfBindingNavigator.PerformLayout()
        CType(Me.ConfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagemPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents ConfBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConfTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.confTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ConfBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EstabelecimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CidadeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NdoCaixaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnLoadImage As System.Windows.Forms.Button
    Friend WithEvents ImagemPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CNPJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn

End Class
