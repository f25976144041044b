<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class feditar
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
        Dim EnderecoLabel As System.Windows.Forms.Label
        Dim EstabelecimentonomeLabel As System.Windows.Forms.Label
        Dim LoginLabel As System.Windows.Forms.Label
        Dim TipoLabel As System.Windows.Forms.Label
        Dim SenhaLabel As System.Windows.Forms.Label
        Dim CnpjLabel As System.Windows.Forms.Label
        Dim PerfilLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(feditar))
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsuariosTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.CódigoTextBox = New System.Windows.Forms.TextBox()
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.SenhaTextBox = New System.Windows.Forms.TextBox()
        Me.EstabelecimentonomeTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.sim = New System.Windows.Forms.RadioButton()
        Me.nao = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PerfilComboBox = New System.Windows.Forms.ComboBox()
        Me.TipoComboBox = New System.Windows.Forms.ComboBox()
        Me.salvar = New System.Windows.Forms.Button()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.Button3 = New System.Windows.Forms.Button()
        EnderecoLabel = New System.Windows.Forms.Label()
        EstabelecimentonomeLabel = New System.Windows.Forms.Label()
        LoginLabel = New System.Windows.Forms.Label()
        TipoLabel = New System.Windows.Forms.Label()
        SenhaLabel = New System.Windows.Forms.Label()
        CnpjLabel = New System.Windows.Forms.Label()
        PerfilLabel = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'EnderecoLabel
        '
        EnderecoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EnderecoLabel.Location = New System.Drawing.Point(95, 321)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(209, 20)
        EnderecoLabel.TabIndex = 50
        EnderecoLabel.Text = "Endereço do Estabelecimento:"
        EnderecoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EstabelecimentonomeLabel
        '
        EstabelecimentonomeLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        EstabelecimentonomeLabel.AutoSize = True
        EstabelecimentonomeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EstabelecimentonomeLabel.Location = New System.Drawing.Point(49, 195)
        EstabelecimentonomeLabel.Name = "EstabelecimentonomeLabel"
        EstabelecimentonomeLabel.Size = New System.Drawing.Size(255, 20)
        EstabelecimentonomeLabel.TabIndex = 47
        EstabelecimentonomeLabel.Text = "Nome do Estabelecimento Comercial:"
        EstabelecimentonomeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LoginLabel
        '
        LoginLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        LoginLabel.AutoSize = True
        LoginLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        LoginLabel.Location = New System.Drawing.Point(181, 75)
        LoginLabel.Name = "LoginLabel"
        LoginLabel.Size = New System.Drawing.Size(123, 20)
        LoginLabel.TabIndex = 44
        LoginLabel.Text = "Login do Usuário:"
        LoginLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TipoLabel
        '
        TipoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        TipoLabel.AutoSize = True
        TipoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TipoLabel.Location = New System.Drawing.Point(130, 278)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(174, 20)
        TipoLabel.TabIndex = 49
        TipoLabel.Text = "Tipo do Estabelecimento:"
        TipoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SenhaLabel
        '
        SenhaLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        SenhaLabel.AutoSize = True
        SenhaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        SenhaLabel.Location = New System.Drawing.Point(176, 115)
        SenhaLabel.Name = "SenhaLabel"
        SenhaLabel.Size = New System.Drawing.Size(128, 20)
        SenhaLabel.TabIndex = 45
        SenhaLabel.Text = "Senha do Usuário:"
        SenhaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CnpjLabel
        '
        CnpjLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        CnpjLabel.AutoSize = True
        CnpjLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CnpjLabel.Location = New System.Drawing.Point(123, 237)
        CnpjLabel.Name = "CnpjLabel"
        CnpjLabel.Size = New System.Drawing.Size(181, 20)
        CnpjLabel.TabIndex = 48
        CnpjLabel.Text = "CNPJ do Estabelecimento:"
        CnpjLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PerfilLabel
        '
        PerfilLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        PerfilLabel.AutoSize = True
        PerfilLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        PerfilLabel.Location = New System.Drawing.Point(209, 155)
        PerfilLabel.Name = "PerfilLabel"
        PerfilLabel.Size = New System.Drawing.Size(99, 20)
        PerfilLabel.TabIndex = 46
        PerfilLabel.Text = "Tipo do Perfil:"
        PerfilLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "usuarios"
        Me.UsuariosBindingSource.DataSource = Me.SistemaDataSet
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
        'CódigoTextBox
        '
        Me.CódigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Código", True))
        Me.CódigoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CódigoTextBox.Location = New System.Drawing.Point(310, -31)
        Me.CódigoTextBox.Name = "CódigoTextBox"
        Me.CódigoTextBox.Size = New System.Drawing.Size(315, 24)
        Me.CódigoTextBox.TabIndex = 2
        '
        'LoginTextBox
        '
        Me.LoginTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "login", True))
        Me.LoginTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginTextBox.Location = New System.Drawing.Point(310, 75)
        Me.LoginTextBox.MaxLength = 30
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(315, 24)
        Me.LoginTextBox.TabIndex = 4
        '
        'SenhaTextBox
        '
        Me.SenhaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "senha", True))
        Me.SenhaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenhaTextBox.Location = New System.Drawing.Point(310, 115)
        Me.SenhaTextBox.MaxLength = 10
        Me.SenhaTextBox.Name = "SenhaTextBox"
        Me.SenhaTextBox.Size = New System.Drawing.Size(315, 24)
        Me.SenhaTextBox.TabIndex = 6
        '
        'EstabelecimentonomeTextBox
        '
        Me.EstabelecimentonomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "estabelecimentonome", True))
        Me.EstabelecimentonomeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstabelecimentonomeTextBox.Location = New System.Drawing.Point(310, 195)
        Me.EstabelecimentonomeTextBox.MaxLength = 50
        Me.EstabelecimentonomeTextBox.Name = "EstabelecimentonomeTextBox"
        Me.EstabelecimentonomeTextBox.Size = New System.Drawing.Size(315, 24)
        Me.EstabelecimentonomeTextBox.TabIndex = 10
        '
        'CnpjTextBox
        '
        Me.CnpjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "cnpj", True))
        Me.CnpjTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CnpjTextBox.Location = New System.Drawing.Point(310, 237)
        Me.CnpjTextBox.MaxLength = 14
        Me.CnpjTextBox.Name = "CnpjTextBox"
        Me.CnpjTextBox.Size = New System.Drawing.Size(315, 24)
        Me.CnpjTextBox.TabIndex = 12
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnderecoTextBox.Location = New System.Drawing.Point(310, 321)
        Me.EnderecoTextBox.MaxLength = 70
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(315, 24)
        Me.EnderecoTextBox.TabIndex = 16
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BindingNavigator1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BindingNavigator1.BindingSource = Me.UsuariosBindingSource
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 33)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.Panel1.Location = New System.Drawing.Point(99, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(557, 58)
        Me.Panel1.TabIndex = 90
        '
        'sim
        '
        Me.sim.AutoSize = True
        Me.sim.Location = New System.Drawing.Point(3, 26)
        Me.sim.Name = "sim"
        Me.sim.Size = New System.Drawing.Size(96, 17)
        Me.sim.TabIndex = 93
        Me.sim.TabStop = True
        Me.sim.Text = "Revelar Senha"
        Me.sim.UseVisualStyleBackColor = True
        '
        'nao
        '
        Me.nao.AutoSize = True
        Me.nao.Location = New System.Drawing.Point(3, 8)
        Me.nao.Name = "nao"
        Me.nao.Size = New System.Drawing.Size(93, 17)
        Me.nao.TabIndex = 94
        Me.nao.TabStop = True
        Me.nao.Text = "Ocultar Senha"
        Me.nao.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.sim)
        Me.Panel3.Controls.Add(Me.nao)
        Me.Panel3.Location = New System.Drawing.Point(634, 99)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(98, 54)
        Me.Panel3.TabIndex = 95
        '
        'PerfilComboBox
        '
        Me.PerfilComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "perfil", True))
        Me.PerfilComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PerfilComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.PerfilComboBox.FormattingEnabled = True
        Me.PerfilComboBox.Items.AddRange(New Object() {"Operador", "Administrador"})
        Me.PerfilComboBox.Location = New System.Drawing.Point(310, 151)
        Me.PerfilComboBox.Name = "PerfilComboBox"
        Me.PerfilComboBox.Size = New System.Drawing.Size(315, 26)
        Me.PerfilComboBox.TabIndex = 97
        '
        'TipoComboBox
        '
        Me.TipoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "tipo", True))
        Me.TipoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipoComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TipoComboBox.FormattingEnabled = True
        Me.TipoComboBox.Items.AddRange(New Object() {"Pessoa Física", "Pessoa Jurídica"})
        Me.TipoComboBox.Location = New System.Drawing.Point(310, 275)
        Me.TipoComboBox.Name = "TipoComboBox"
        Me.TipoComboBox.Size = New System.Drawing.Size(315, 26)
        Me.TipoComboBox.TabIndex = 98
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
        Me.salvar.Location = New System.Drawing.Point(310, 366)
        Me.salvar.Name = "salvar"
        Me.salvar.Size = New System.Drawing.Size(180, 37)
        Me.salvar.TabIndex = 96
        Me.salvar.Text = "Confirmar e Salvar Edição"
        Me.salvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salvar.UseVisualStyleBackColor = False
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
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Padding = New System.Windows.Forms.Padding(5)
        Me.ToolStripButton5.Size = New System.Drawing.Size(106, 30)
        Me.ToolStripButton5.Text = "Salvar Edição"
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
        Me.Button3.Location = New System.Drawing.Point(310, 413)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 37)
        Me.Button3.TabIndex = 88
        Me.Button3.Text = "Fechar Janela"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'feditar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(760, 462)
        Me.ControlBox = False
        Me.Controls.Add(Me.TipoComboBox)
        Me.Controls.Add(Me.PerfilComboBox)
        Me.Controls.Add(Me.salvar)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(EnderecoLabel)
        Me.Controls.Add(EstabelecimentonomeLabel)
        Me.Controls.Add(LoginLabel)
        Me.Controls.Add(TipoLabel)
        Me.Controls.Add(SenhaLabel)
        Me.Controls.Add(CnpjLabel)
        Me.Controls.Add(PerfilLabel)
        Me.Controls.Add(Me.CódigoTextBox)
        Me.Controls.Add(Me.LoginTextBox)
        Me.Controls.Add(Me.SenhaTextBox)
        Me.Controls.Add(Me.EstabelecimentonomeTextBox)
        Me.Controls.Add(Me.CnpjTextBox)
        Me.Controls.Add(Me.EnderecoTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(776, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(776, 500)
        Me.Name = "feditar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "                                                                              Sis" & _
            "tema de Gerenciamento - Editar Usuários do Sistema"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents UsuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuariosTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CódigoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SenhaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstabelecimentonomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CnpjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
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
    Friend WithEvents sim As System.Windows.Forms.RadioButton
    Friend WithEvents nao As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents salvar As System.Windows.Forms.Button
    Friend WithEvents PerfilComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TipoComboBox As System.Windows.Forms.ComboBox
End Class
