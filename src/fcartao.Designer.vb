<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fcartao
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
        Dim BandeiraLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TxjurosLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim TxparceladoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim TipoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fcartao))
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TcartaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TcartaoTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcartaoTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.TcartaoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BandeiraTextBox = New System.Windows.Forms.TextBox()
        Me.TxjurosTextBox = New System.Windows.Forms.TextBox()
        Me.TxparceladoTextBox = New System.Windows.Forms.TextBox()
        Me.TxjurosMTextBox = New System.Windows.Forms.TextBox()
        Me.TxparceladoMTextBox = New System.Windows.Forms.TextBox()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.TipoTextBox = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.salvar = New System.Windows.Forms.Button()
        BandeiraLabel = New System.Windows.Forms.Label()
        TipoLabel = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TcartaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TcartaoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BandeiraLabel
        '
        BandeiraLabel.AutoSize = True
        BandeiraLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        BandeiraLabel.Location = New System.Drawing.Point(31, 83)
        BandeiraLabel.Name = "BandeiraLabel"
        BandeiraLabel.Size = New System.Drawing.Size(139, 20)
        BandeiraLabel.TabIndex = 2
        BandeiraLabel.Text = "Bandeira do Cartão:"
        '
        'TxjurosLabel
        '
        TxjurosLabel.AutoSize = True
        TxjurosLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TxjurosLabel.Location = New System.Drawing.Point(438, 83)
        TxjurosLabel.Name = "TxjurosLabel"
        TxjurosLabel.Size = New System.Drawing.Size(101, 20)
        TxjurosLabel.TabIndex = 4
        TxjurosLabel.Text = "Taxa de Juros:"
        '
        'TxparceladoLabel
        '
        TxparceladoLabel.AutoSize = True
        TxparceladoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TxparceladoLabel.Location = New System.Drawing.Point(595, 83)
        TxparceladoLabel.Name = "TxparceladoLabel"
        TxparceladoLabel.Size = New System.Drawing.Size(171, 20)
        TxparceladoLabel.TabIndex = 6
        TxparceladoLabel.Text = "Taxa de Juros Parcelado:"
        '
        'TipoLabel
        '
        TipoLabel.AutoSize = True
        TipoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TipoLabel.Location = New System.Drawing.Point(231, 83)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(127, 20)
        TipoLabel.TabIndex = 8
        TipoLabel.Text = "Tipo de Operação:"
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TcartaoBindingSource
        '
        Me.TcartaoBindingSource.DataMember = "tcartao"
        Me.TcartaoBindingSource.DataSource = Me.SistemaDataSet
        '
        'TcartaoTableAdapter
        '
        Me.TcartaoTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tcartaoTableAdapter = Me.TcartaoTableAdapter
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
        'TcartaoDataGridView
        '
        Me.TcartaoDataGridView.AllowUserToAddRows = False
        Me.TcartaoDataGridView.AllowUserToDeleteRows = False
        Me.TcartaoDataGridView.AutoGenerateColumns = False
        Me.TcartaoDataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        Me.TcartaoDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TcartaoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TcartaoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.TcartaoDataGridView.DataSource = Me.TcartaoBindingSource
        Me.TcartaoDataGridView.EnableHeadersVisualStyles = False
        Me.TcartaoDataGridView.Location = New System.Drawing.Point(54, 146)
        Me.TcartaoDataGridView.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TcartaoDataGridView.Name = "TcartaoDataGridView"
        Me.TcartaoDataGridView.ReadOnly = True
        Me.TcartaoDataGridView.RowHeadersVisible = False
        Me.TcartaoDataGridView.Size = New System.Drawing.Size(679, 193)
        Me.TcartaoDataGridView.TabIndex = 9
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "bandeira"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.0!)
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn1.HeaderText = "Bandeira do Cartão"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "txjuros"
        Me.DataGridViewTextBoxColumn2.HeaderText = "txjuros"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "txparcelado"
        Me.DataGridViewTextBoxColumn3.HeaderText = "txparcelado"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "tipo"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.0!)
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tipo de Op. do Cartão"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 170
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "txjurosM"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.0!)
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn5.HeaderText = "Taxa de Juros (%)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 150
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "txparceladoM"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.0!)
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn6.HeaderText = "Taxa de Juros Parcelado (%)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 200
        '
        'BandeiraTextBox
        '
        Me.BandeiraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "bandeira", True))
        Me.BandeiraTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.BandeiraTextBox.Location = New System.Drawing.Point(15, 106)
        Me.BandeiraTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.BandeiraTextBox.Name = "BandeiraTextBox"
        Me.BandeiraTextBox.Size = New System.Drawing.Size(181, 24)
        Me.BandeiraTextBox.TabIndex = 1
        '
        'TxjurosTextBox
        '
        Me.TxjurosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "txjuros", True))
        Me.TxjurosTextBox.Enabled = False
        Me.TxjurosTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TxjurosTextBox.Location = New System.Drawing.Point(442, 106)
        Me.TxjurosTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TxjurosTextBox.Name = "TxjurosTextBox"
        Me.TxjurosTextBox.ReadOnly = True
        Me.TxjurosTextBox.Size = New System.Drawing.Size(98, 24)
        Me.TxjurosTextBox.TabIndex = 5
        '
        'TxparceladoTextBox
        '
        Me.TxparceladoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "txparcelado", True))
        Me.TxparceladoTextBox.Enabled = False
        Me.TxparceladoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TxparceladoTextBox.Location = New System.Drawing.Point(632, 106)
        Me.TxparceladoTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TxparceladoTextBox.Name = "TxparceladoTextBox"
        Me.TxparceladoTextBox.ReadOnly = True
        Me.TxparceladoTextBox.Size = New System.Drawing.Size(101, 24)
        Me.TxparceladoTextBox.TabIndex = 7
        '
        'TxjurosMTextBox
        '
        Me.TxjurosMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "txjurosM", True))
        Me.TxjurosMTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TxjurosMTextBox.Location = New System.Drawing.Point(399, 106)
        Me.TxjurosMTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TxjurosMTextBox.Name = "TxjurosMTextBox"
        Me.TxjurosMTextBox.Size = New System.Drawing.Size(181, 24)
        Me.TxjurosMTextBox.TabIndex = 3
        '
        'TxparceladoMTextBox
        '
        Me.TxparceladoMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "txparceladoM", True))
        Me.TxparceladoMTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TxparceladoMTextBox.Location = New System.Drawing.Point(591, 106)
        Me.TxparceladoMTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TxparceladoMTextBox.Name = "TxparceladoMTextBox"
        Me.TxparceladoMTextBox.Size = New System.Drawing.Size(181, 24)
        Me.TxparceladoMTextBox.TabIndex = 4
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(125, 106)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(59, 25)
        Me.IdTextBox.TabIndex = 17
        '
        'TipoTextBox
        '
        Me.TipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "tipo", True))
        Me.TipoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TipoTextBox.FormattingEnabled = True
        Me.TipoTextBox.Items.AddRange(New Object() {"Crédito", "Débito"})
        Me.TipoTextBox.Location = New System.Drawing.Point(206, 106)
        Me.TipoTextBox.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TipoTextBox.Name = "TipoTextBox"
        Me.TipoTextBox.Size = New System.Drawing.Size(181, 26)
        Me.TipoTextBox.TabIndex = 2
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button4.Image = My.Resources.Resources.shape_square_add
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(125, 18)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(173, 39)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "   Cadastrar Novo Cartão"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button3.Image = My.Resources.Resources.shape_square_edit
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(304, 18)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(173, 39)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Editar Cartões Cadastrados"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button2.Image = My.Resources.Resources.shape_square_delete
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(483, 18)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(173, 39)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Excluir Cartão Selecionado"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.Image = My.Resources.Resources.error1
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(317, 401)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(167, 39)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Fechar Janela"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'salvar
        '
        Me.salvar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.salvar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salvar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.salvar.Image = My.Resources.Resources.ok11
        Me.salvar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.salvar.Location = New System.Drawing.Point(317, 352)
        Me.salvar.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.salvar.Name = "salvar"
        Me.salvar.Size = New System.Drawing.Size(167, 39)
        Me.salvar.TabIndex = 5
        Me.salvar.Text = " Salvar Cartão"
        Me.salvar.UseVisualStyleBackColor = False
        '
        'fcartao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(784, 451)
        Me.ControlBox = False
        Me.Controls.Add(Me.BandeiraTextBox)
        Me.Controls.Add(Me.TxjurosMTextBox)
        Me.Controls.Add(Me.TxparceladoMTextBox)
        Me.Controls.Add(Me.TipoTextBox)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TxjurosTextBox)
        Me.Controls.Add(Me.TxparceladoTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.salvar)
        Me.Controls.Add(BandeiraLabel)
        Me.Controls.Add(TxjurosLabel)
        Me.Controls.Add(TxparceladoLabel)
        Me.Controls.Add(TipoLabel)
        Me.Controls.Add(Me.TcartaoDataGridView)
        Me.Controls.Add(Me.IdTextBox)
        Me.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.25!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 490)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 490)
        Me.Name = "fcartao"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                             " & _
            "Sistema de Gerenciamento - Ações com Cartões no Sistema"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TcartaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TcartaoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TcartaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TcartaoTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcartaoTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TcartaoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BandeiraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxjurosTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxparceladoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxjurosMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxparceladoMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents salvar As System.Windows.Forms.Button
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TipoTextBox As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
