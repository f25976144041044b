<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class conf1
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
        Dim EstabelecimentoLabel As System.Windows.Forms.Label
        Dim EnderecoLabel As System.Windows.Forms.Label
        Dim CidadeLabel As System.Windows.Forms.Label
        Dim CNPJLabel As System.Windows.Forms.Label
        Dim NdoCaixaLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(conf1))
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.Conf1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Conf1TableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.conf1TableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.Conf1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.EstabelecimentoTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.CidadeTextBox = New System.Windows.Forms.TextBox()
        Me.CNPJTextBox = New System.Windows.Forms.TextBox()
        Me.NdoCaixaTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnLoadImage = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ImagemPictureBox = New System.Windows.Forms.PictureBox()
        EstabelecimentoLabel = New System.Windows.Forms.Label()
        EnderecoLabel = New System.Windows.Forms.Label()
        CidadeLabel = New System.Windows.Forms.Label()
        CNPJLabel = New System.Windows.Forms.Label()
        NdoCaixaLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Conf1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Conf1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagemPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EstabelecimentoLabel
        '
        EstabelecimentoLabel.AutoSize = True
        EstabelecimentoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EstabelecimentoLabel.Location = New System.Drawing.Point(31, 67)
        EstabelecimentoLabel.Name = "EstabelecimentoLabel"
        EstabelecimentoLabel.Size = New System.Drawing.Size(185, 20)
        EstabelecimentoLabel.TabIndex = 15
        EstabelecimentoLabel.Text = "Nome do Estabelecimento:"
        '
        'EnderecoLabel
        '
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EnderecoLabel.Location = New System.Drawing.Point(7, 220)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(209, 20)
        EnderecoLabel.TabIndex = 13
        EnderecoLabel.Text = "Endereço do Estabelecimento:"
        '
        'CidadeLabel
        '
        CidadeLabel.AutoSize = True
        CidadeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CidadeLabel.Location = New System.Drawing.Point(97, 169)
        CidadeLabel.Name = "CidadeLabel"
        CidadeLabel.Size = New System.Drawing.Size(119, 20)
        CidadeLabel.TabIndex = 17
        CidadeLabel.Text = "Cidade / Estado:"
        '
        'CNPJLabel
        '
        CNPJLabel.AutoSize = True
        CNPJLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CNPJLabel.Location = New System.Drawing.Point(35, 114)
        CNPJLabel.Name = "CNPJLabel"
        CNPJLabel.Size = New System.Drawing.Size(181, 20)
        CNPJLabel.TabIndex = 7
        CNPJLabel.Text = "CNPJ do Estabelecimento:"
        '
        'NdoCaixaLabel
        '
        NdoCaixaLabel.AutoSize = True
        NdoCaixaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        NdoCaixaLabel.Location = New System.Drawing.Point(91, 266)
        NdoCaixaLabel.Name = "NdoCaixaLabel"
        NdoCaixaLabel.Size = New System.Drawing.Size(124, 20)
        NdoCaixaLabel.TabIndex = 9
        NdoCaixaLabel.Text = "Número do Caixa:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Label2.Location = New System.Drawing.Point(221, 291)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(134, 13)
        Label2.TabIndex = 53
        Label2.Text = "(Somente Número. Ex.: 01)"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Label1.Location = New System.Drawing.Point(221, 139)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(188, 13)
        Label1.TabIndex = 12
        Label1.Text = "(Somente Número. Ex.: 00000000000)"
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.bancoTableAdapter = Nothing
        Me.TableAdapterManager.conf1TableAdapter = Me.Conf1TableAdapter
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
        Me.TableAdapterManager.usuariosTableAdapter = Nothing
        '
        'Conf1DataGridView
        '
        Me.Conf1DataGridView.AllowUserToAddRows = False
        Me.Conf1DataGridView.AllowUserToDeleteRows = False
        Me.Conf1DataGridView.AutoGenerateColumns = False
        Me.Conf1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Conf1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewImageColumn1})
        Me.Conf1DataGridView.DataSource = Me.Conf1BindingSource
        Me.Conf1DataGridView.Location = New System.Drawing.Point(609, 196)
        Me.Conf1DataGridView.Name = "Conf1DataGridView"
        Me.Conf1DataGridView.ReadOnly = True
        Me.Conf1DataGridView.Size = New System.Drawing.Size(101, 44)
        Me.Conf1DataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Estabelecimento"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Estabelecimento"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Endereco"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Endereco"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cidade"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cidade"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CNPJ"
        Me.DataGridViewTextBoxColumn4.HeaderText = "CNPJ"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "NdoCaixa"
        Me.DataGridViewTextBoxColumn5.HeaderText = "NdoCaixa"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Imagem"
        Me.DataGridViewImageColumn1.HeaderText = "Imagem"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'EstabelecimentoTextBox
        '
        Me.EstabelecimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Estabelecimento", True))
        Me.EstabelecimentoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.EstabelecimentoTextBox.Location = New System.Drawing.Point(218, 64)
        Me.EstabelecimentoTextBox.Name = "EstabelecimentoTextBox"
        Me.EstabelecimentoTextBox.Size = New System.Drawing.Size(231, 24)
        Me.EstabelecimentoTextBox.TabIndex = 1
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.EnderecoTextBox.Location = New System.Drawing.Point(217, 216)
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(231, 24)
        Me.EnderecoTextBox.TabIndex = 4
        '
        'CidadeTextBox
        '
        Me.CidadeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "Cidade", True))
        Me.CidadeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.CidadeTextBox.Location = New System.Drawing.Point(218, 166)
        Me.CidadeTextBox.Name = "CidadeTextBox"
        Me.CidadeTextBox.Size = New System.Drawing.Size(231, 24)
        Me.CidadeTextBox.TabIndex = 3
        '
        'CNPJTextBox
        '
        Me.CNPJTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "CNPJ", True))
        Me.CNPJTextBox.Enabled = False
        Me.CNPJTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!)
        Me.CNPJTextBox.Location = New System.Drawing.Point(258, 119)
        Me.CNPJTextBox.Name = "CNPJTextBox"
        Me.CNPJTextBox.Size = New System.Drawing.Size(151, 15)
        Me.CNPJTextBox.TabIndex = 156
        '
        'NdoCaixaTextBox
        '
        Me.NdoCaixaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Conf1BindingSource, "NdoCaixa", True))
        Me.NdoCaixaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.NdoCaixaTextBox.Location = New System.Drawing.Point(218, 265)
        Me.NdoCaixaTextBox.MaxLength = 3
        Me.NdoCaixaTextBox.Name = "NdoCaixaTextBox"
        Me.NdoCaixaTextBox.Size = New System.Drawing.Size(231, 24)
        Me.NdoCaixaTextBox.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(514, 316)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(248, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Insira sua Logomarca antes de Cadastrar os Dados"
        '
        'btnLoadImage
        '
        Me.btnLoadImage.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLoadImage.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLoadImage.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLoadImage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnLoadImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoadImage.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnLoadImage.Location = New System.Drawing.Point(561, 349)
        Me.btnLoadImage.Name = "btnLoadImage"
        Me.btnLoadImage.Size = New System.Drawing.Size(149, 42)
        Me.btnLoadImage.TabIndex = 6
        Me.btnLoadImage.Text = "Inserir Logomarca"
        Me.btnLoadImage.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button11.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button11.Location = New System.Drawing.Point(206, 349)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(149, 42)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = "  Cadastrar     Configurações "
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Me.Label4.Location = New System.Drawing.Point(146, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(532, 20)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "*Estas informações serão usadas pelo Sistema para criar sua Identidade Visual."
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TextBox1.Location = New System.Drawing.Point(217, 114)
        Me.TextBox1.MaxLength = 14
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(231, 24)
        Me.TextBox1.TabIndex = 2
        '
        'ImagemPictureBox
        '
        Me.ImagemPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImagemPictureBox.Location = New System.Drawing.Point(454, 50)
        Me.ImagemPictureBox.Name = "ImagemPictureBox"
        Me.ImagemPictureBox.Size = New System.Drawing.Size(360, 260)
        Me.ImagemPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImagemPictureBox.TabIndex = 50
        Me.ImagemPictureBox.TabStop = False
        '
        'conf1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(822, 397)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.ImagemPictureBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnLoadImage)
        Me.Controls.Add(EstabelecimentoLabel)
        Me.Controls.Add(Me.EstabelecimentoTextBox)
        Me.Controls.Add(EnderecoLabel)
        Me.Controls.Add(Me.EnderecoTextBox)
        Me.Controls.Add(CidadeLabel)
        Me.Controls.Add(Me.CidadeTextBox)
        Me.Controls.Add(CNPJLabel)
        Me.Controls.Add(NdoCaixaLabel)
        Me.Controls.Add(Me.NdoCaixaTextBox)
        Me.Controls.Add(Me.Conf1DataGridView)
        Me.Controls.Add(Me.CNPJTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(838, 436)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(838, 436)
        Me.Name = "conf1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                                     Sistema de Gerenciamento - Configurações do Sistema"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Conf1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Conf1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagemPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents Conf1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Conf1TableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.conf1TableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Conf1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents EstabelecimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CidadeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CNPJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NdoCaixaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ImagemPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents btnLoadImage As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
