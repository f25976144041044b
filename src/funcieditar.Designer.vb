<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class funcieditar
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
        Dim MatriculaLabel As System.Windows.Forms.Label
        Dim NomeLabel As System.Windows.Forms.Label
        Dim CargoLabel As System.Windows.Forms.Label
        Dim EnderecoLabel As System.Windows.Forms.Label
        Dim AdmissaoLabel As System.Windows.Forms.Label
        Dim TelefoneLabel As System.Windows.Forms.Label
        Dim SalárioLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(funcieditar))
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TfuncionariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TfuncionariosTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfuncionariosTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.MatriculaTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTextBox = New System.Windows.Forms.TextBox()
        Me.CargoTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.AdmissaoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TelefoneTextBox = New System.Windows.Forms.TextBox()
        Me.SalárioTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.salvar = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.sim = New System.Windows.Forms.RadioButton()
        Me.nao = New System.Windows.Forms.RadioButton()
        MatriculaLabel = New System.Windows.Forms.Label()
        NomeLabel = New System.Windows.Forms.Label()
        CargoLabel = New System.Windows.Forms.Label()
        EnderecoLabel = New System.Windows.Forms.Label()
        AdmissaoLabel = New System.Windows.Forms.Label()
        TelefoneLabel = New System.Windows.Forms.Label()
        SalárioLabel = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TfuncionariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MatriculaLabel
        '
        MatriculaLabel.AutoSize = True
        MatriculaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        MatriculaLabel.Location = New System.Drawing.Point(158, 112)
        MatriculaLabel.Name = "MatriculaLabel"
        MatriculaLabel.Size = New System.Drawing.Size(76, 20)
        MatriculaLabel.TabIndex = 1
        MatriculaLabel.Text = "Matrícula:"
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        NomeLabel.Location = New System.Drawing.Point(184, 146)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(51, 20)
        NomeLabel.TabIndex = 3
        NomeLabel.Text = "Nome:"
        '
        'CargoLabel
        '
        CargoLabel.AutoSize = True
        CargoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CargoLabel.Location = New System.Drawing.Point(183, 180)
        CargoLabel.Name = "CargoLabel"
        CargoLabel.Size = New System.Drawing.Size(51, 20)
        CargoLabel.TabIndex = 5
        CargoLabel.Text = "Cargo:"
        '
        'EnderecoLabel
        '
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EnderecoLabel.Location = New System.Drawing.Point(159, 214)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(75, 20)
        EnderecoLabel.TabIndex = 7
        EnderecoLabel.Text = "Endereço:"
        '
        'AdmissaoLabel
        '
        AdmissaoLabel.AutoSize = True
        AdmissaoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        AdmissaoLabel.Location = New System.Drawing.Point(158, 249)
        AdmissaoLabel.Name = "AdmissaoLabel"
        AdmissaoLabel.Size = New System.Drawing.Size(76, 20)
        AdmissaoLabel.TabIndex = 9
        AdmissaoLabel.Text = "Admissão:"
        '
        'TelefoneLabel
        '
        TelefoneLabel.AutoSize = True
        TelefoneLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TelefoneLabel.Location = New System.Drawing.Point(166, 282)
        TelefoneLabel.Name = "TelefoneLabel"
        TelefoneLabel.Size = New System.Drawing.Size(69, 20)
        TelefoneLabel.TabIndex = 11
        TelefoneLabel.Text = "Telefone:"
        '
        'SalárioLabel
        '
        SalárioLabel.AutoSize = True
        SalárioLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        SalárioLabel.Location = New System.Drawing.Point(176, 316)
        SalárioLabel.Name = "SalárioLabel"
        SalárioLabel.Size = New System.Drawing.Size(59, 20)
        SalárioLabel.TabIndex = 13
        SalárioLabel.Text = "Salário:"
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
        'TfuncionariosTableAdapter
        '
        Me.TfuncionariosTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tfuncionariosTableAdapter = Me.TfuncionariosTableAdapter
        Me.TableAdapterManager.titensdavendaTableAdapter = Nothing
        Me.TableAdapterManager.tprodutosTableAdapter = Nothing
        Me.TableAdapterManager.trecebermercadoriasTableAdapter = Nothing
        Me.TableAdapterManager.tvendas2TableAdapter = Nothing
        Me.TableAdapterManager.tvendasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usuariosTableAdapter = Nothing
        '
        'MatriculaTextBox
        '
        Me.MatriculaTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MatriculaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "matricula", True))
        Me.MatriculaTextBox.Enabled = False
        Me.MatriculaTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.MatriculaTextBox.Location = New System.Drawing.Point(237, 109)
        Me.MatriculaTextBox.Name = "MatriculaTextBox"
        Me.MatriculaTextBox.ReadOnly = True
        Me.MatriculaTextBox.Size = New System.Drawing.Size(299, 25)
        Me.MatriculaTextBox.TabIndex = 2
        '
        'NomeTextBox
        '
        Me.NomeTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "nome", True))
        Me.NomeTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.NomeTextBox.Location = New System.Drawing.Point(237, 143)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.Size = New System.Drawing.Size(299, 25)
        Me.NomeTextBox.TabIndex = 4
        '
        'CargoTextBox
        '
        Me.CargoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "cargo", True))
        Me.CargoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.CargoTextBox.Location = New System.Drawing.Point(237, 177)
        Me.CargoTextBox.Name = "CargoTextBox"
        Me.CargoTextBox.Size = New System.Drawing.Size(299, 25)
        Me.CargoTextBox.TabIndex = 6
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.EnderecoTextBox.Location = New System.Drawing.Point(237, 211)
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(299, 25)
        Me.EnderecoTextBox.TabIndex = 8
        '
        'AdmissaoDateTimePicker
        '
        Me.AdmissaoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TfuncionariosBindingSource, "admissao", True))
        Me.AdmissaoDateTimePicker.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.AdmissaoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AdmissaoDateTimePicker.Location = New System.Drawing.Point(237, 245)
        Me.AdmissaoDateTimePicker.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.AdmissaoDateTimePicker.MinDate = New Date(1970, 1, 1, 0, 0, 0, 0)
        Me.AdmissaoDateTimePicker.Name = "AdmissaoDateTimePicker"
        Me.AdmissaoDateTimePicker.Size = New System.Drawing.Size(299, 25)
        Me.AdmissaoDateTimePicker.TabIndex = 10
        '
        'TelefoneTextBox
        '
        Me.TelefoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "telefone", True))
        Me.TelefoneTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.TelefoneTextBox.Location = New System.Drawing.Point(237, 279)
        Me.TelefoneTextBox.Name = "TelefoneTextBox"
        Me.TelefoneTextBox.Size = New System.Drawing.Size(299, 25)
        Me.TelefoneTextBox.TabIndex = 12
        '
        'SalárioTextBox
        '
        Me.SalárioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "salário", True))
        Me.SalárioTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.SalárioTextBox.Location = New System.Drawing.Point(237, 313)
        Me.SalárioTextBox.Name = "SalárioTextBox"
        Me.SalárioTextBox.Size = New System.Drawing.Size(299, 25)
        Me.SalárioTextBox.TabIndex = 14
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.Panel1.Location = New System.Drawing.Point(97, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(557, 58)
        Me.Panel1.TabIndex = 91
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BindingNavigator1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BindingNavigator1.BindingSource = Me.TfuncionariosBindingSource
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel1
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripButton5})
        Me.BindingNavigator1.Location = New System.Drawing.Point(1, 13)
        Me.BindingNavigator1.MoveFirstItem = Me.ToolStripButton1
        Me.BindingNavigator1.MoveLastItem = Me.ToolStripButton4
        Me.BindingNavigator1.MoveNextItem = Me.ToolStripButton3
        Me.BindingNavigator1.MovePreviousItem = Me.ToolStripButton2
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(674, 33)
        Me.BindingNavigator1.TabIndex = 89
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 30)
        Me.ToolStripLabel1.Text = "of {0}"
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(118, 30)
        Me.ToolStripButton1.Text = "Primeiro Registro"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton2.Size = New System.Drawing.Size(116, 30)
        Me.ToolStripButton2.Text = "Registro Anterior"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 23)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Registro Atual"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton3.Size = New System.Drawing.Size(117, 30)
        Me.ToolStripButton3.Text = "Próximo Registro"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ToolStripButton4.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton4.Size = New System.Drawing.Size(109, 30)
        Me.ToolStripButton4.Text = "Último Registro"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 33)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Padding = New System.Windows.Forms.Padding(5)
        Me.ToolStripButton5.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripButton5.Text = "Salvar Edição"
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
        Me.Button1.Location = New System.Drawing.Point(287, 411)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(189, 37)
        Me.Button1.TabIndex = 93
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
        Me.salvar.Location = New System.Drawing.Point(287, 364)
        Me.salvar.Name = "salvar"
        Me.salvar.Size = New System.Drawing.Size(189, 37)
        Me.salvar.TabIndex = 92
        Me.salvar.Text = "Confirmar e Salvar Cadastro"
        Me.salvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salvar.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.sim)
        Me.Panel3.Controls.Add(Me.nao)
        Me.Panel3.Location = New System.Drawing.Point(549, 233)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(183, 54)
        Me.Panel3.TabIndex = 96
        '
        'sim
        '
        Me.sim.AutoSize = True
        Me.sim.Location = New System.Drawing.Point(3, 26)
        Me.sim.Name = "sim"
        Me.sim.Size = New System.Drawing.Size(172, 17)
        Me.sim.TabIndex = 93
        Me.sim.TabStop = True
        Me.sim.Text = "Desproteger Data de Admissão"
        Me.sim.UseVisualStyleBackColor = True
        '
        'nao
        '
        Me.nao.AutoSize = True
        Me.nao.Location = New System.Drawing.Point(3, 8)
        Me.nao.Name = "nao"
        Me.nao.Size = New System.Drawing.Size(154, 17)
        Me.nao.TabIndex = 94
        Me.nao.TabStop = True
        Me.nao.Text = "Proteger Data de Admissão"
        Me.nao.UseVisualStyleBackColor = True
        '
        'funcieditar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(760, 461)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.salvar)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(MatriculaLabel)
        Me.Controls.Add(Me.MatriculaTextBox)
        Me.Controls.Add(NomeLabel)
        Me.Controls.Add(Me.NomeTextBox)
        Me.Controls.Add(CargoLabel)
        Me.Controls.Add(Me.CargoTextBox)
        Me.Controls.Add(EnderecoLabel)
        Me.Controls.Add(Me.EnderecoTextBox)
        Me.Controls.Add(AdmissaoLabel)
        Me.Controls.Add(Me.AdmissaoDateTimePicker)
        Me.Controls.Add(TelefoneLabel)
        Me.Controls.Add(Me.TelefoneTextBox)
        Me.Controls.Add(SalárioLabel)
        Me.Controls.Add(Me.SalárioTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(776, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(776, 500)
        Me.Name = "funcieditar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                           Sistema" & _
    " de Gerenciamento - Editar Funcionário no Sistema"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TfuncionariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TfuncionariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TfuncionariosTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfuncionariosTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MatriculaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CargoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdmissaoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TelefoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalárioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents salvar As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents sim As System.Windows.Forms.RadioButton
    Friend WithEvents nao As System.Windows.Forms.RadioButton
End Class
