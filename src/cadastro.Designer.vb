<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cadastro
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
        Dim EnderecoLabel As System.Windows.Forms.Label
        Dim CnpjLabel As System.Windows.Forms.Label
        Dim EstabelecimentonomeLabel As System.Windows.Forms.Label
        Dim SenhaLabel As System.Windows.Forms.Label
        Dim LoginLabel As System.Windows.Forms.Label
        Dim TipoLabel As System.Windows.Forms.Label
        Dim PerfilLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cadastro))
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsuariosTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.UsuariosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.UsuariosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CódigoTextBox = New System.Windows.Forms.TextBox()
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.SenhaTextBox = New System.Windows.Forms.TextBox()
        Me.EstabelecimentonomeTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.TipoComboBox = New System.Windows.Forms.ComboBox()
        Me.PerfilComboBox = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.salvar = New System.Windows.Forms.Button()
        EnderecoLabel = New System.Windows.Forms.Label()
        CnpjLabel = New System.Windows.Forms.Label()
        EstabelecimentonomeLabel = New System.Windows.Forms.Label()
        SenhaLabel = New System.Windows.Forms.Label()
        LoginLabel = New System.Windows.Forms.Label()
        TipoLabel = New System.Windows.Forms.Label()
        PerfilLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UsuariosBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'EnderecoLabel
        '
        EnderecoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EnderecoLabel.Location = New System.Drawing.Point(117, 329)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(209, 20)
        EnderecoLabel.TabIndex = 109
        EnderecoLabel.Text = "Endereço do Estabelecimento:"
        EnderecoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        AddHandler EnderecoLabel.Click, AddressOf Me.EnderecoLabel_Click
        '
        'CnpjLabel
        '
        CnpjLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        CnpjLabel.AutoSize = True
        CnpjLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CnpjLabel.Location = New System.Drawing.Point(145, 245)
        CnpjLabel.Name = "CnpjLabel"
        CnpjLabel.Size = New System.Drawing.Size(181, 20)
        CnpjLabel.TabIndex = 107
        CnpjLabel.Text = "CNPJ do Estabelecimento:"
        CnpjLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        AddHandler CnpjLabel.Click, AddressOf Me.CnpjLabel_Click
        '
        'EstabelecimentonomeLabel
        '
        EstabelecimentonomeLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        EstabelecimentonomeLabel.AutoSize = True
        EstabelecimentonomeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EstabelecimentonomeLabel.Location = New System.Drawing.Point(71, 203)
        EstabelecimentonomeLabel.Name = "EstabelecimentonomeLabel"
        EstabelecimentonomeLabel.Size = New System.Drawing.Size(255, 20)
        EstabelecimentonomeLabel.TabIndex = 106
        EstabelecimentonomeLabel.Text = "Nome do Estabelecimento Comercial:"
        EstabelecimentonomeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        AddHandler EstabelecimentonomeLabel.Click, AddressOf Me.EstabelecimentonomeLabel_Click
        '
        'SenhaLabel
        '
        SenhaLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        SenhaLabel.AutoSize = True
        SenhaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        SenhaLabel.Location = New System.Drawing.Point(198, 123)
        SenhaLabel.Name = "SenhaLabel"
        SenhaLabel.Size = New System.Drawing.Size(128, 20)
        SenhaLabel.TabIndex = 104
        SenhaLabel.Text = "Senha do Usuário:"
        SenhaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        AddHandler SenhaLabel.Click, AddressOf Me.SenhaLabel_Click
        '
        'LoginLabel
        '
        LoginLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        LoginLabel.AutoSize = True
        LoginLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        LoginLabel.Location = New System.Drawing.Point(203, 83)
        LoginLabel.Name = "LoginLabel"
        LoginLabel.Size = New System.Drawing.Size(123, 20)
        LoginLabel.TabIndex = 103
        LoginLabel.Text = "Login do Usuário:"
        LoginLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        AddHandler LoginLabel.Click, AddressOf Me.LoginLabel_Click
        '
        'TipoLabel
        '
        TipoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        TipoLabel.AutoSize = True
        TipoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TipoLabel.Location = New System.Drawing.Point(152, 286)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(174, 20)
        TipoLabel.TabIndex = 108
        TipoLabel.Text = "Tipo do Estabelecimento:"
        TipoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        AddHandler TipoLabel.Click, AddressOf Me.TipoLabel_Click
        '
        'PerfilLabel
        '
        PerfilLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        PerfilLabel.AutoSize = True
        PerfilLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        PerfilLabel.Location = New System.Drawing.Point(224, 165)
        PerfilLabel.Name = "PerfilLabel"
        PerfilLabel.Size = New System.Drawing.Size(99, 20)
        PerfilLabel.TabIndex = 105
        PerfilLabel.Text = "Tipo do Perfil:"
        PerfilLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        AddHandler PerfilLabel.Click, AddressOf Me.PerfilLabel_Click
        '
        'Label1
        '
        Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Label1.Location = New System.Drawing.Point(192, 47)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(132, 20)
        Label1.TabIndex = 110
        Label1.Text = "Código do Usuário:"
        Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'UsuariosBindingNavigator
        '
        Me.UsuariosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UsuariosBindingNavigator.BindingSource = Me.UsuariosBindingSource
        Me.UsuariosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UsuariosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UsuariosBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.UsuariosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UsuariosBindingNavigatorSaveItem})
        Me.UsuariosBindingNavigator.Location = New System.Drawing.Point(156, -33)
        Me.UsuariosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UsuariosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UsuariosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UsuariosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UsuariosBindingNavigator.Name = "UsuariosBindingNavigator"
        Me.UsuariosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UsuariosBindingNavigator.Size = New System.Drawing.Size(278, 25)
        Me.UsuariosBindingNavigator.TabIndex = 0
        Me.UsuariosBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'UsuariosBindingNavigatorSaveItem
        '
        Me.UsuariosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UsuariosBindingNavigatorSaveItem.Image = CType(resources.GetObject("UsuariosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UsuariosBindingNavigatorSaveItem.Name = "UsuariosBindingNavigatorSaveItem"
        Me.UsuariosBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UsuariosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CódigoTextBox
        '
        Me.CódigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Código", True))
        Me.CódigoTextBox.Enabled = False
        Me.CódigoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.CódigoTextBox.Location = New System.Drawing.Point(326, 46)
        Me.CódigoTextBox.Name = "CódigoTextBox"
        Me.CódigoTextBox.Size = New System.Drawing.Size(281, 24)
        Me.CódigoTextBox.TabIndex = 20
        '
        'LoginTextBox
        '
        Me.LoginTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "login", True))
        Me.LoginTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.LoginTextBox.Location = New System.Drawing.Point(326, 82)
        Me.LoginTextBox.MaxLength = 30
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.Size = New System.Drawing.Size(281, 24)
        Me.LoginTextBox.TabIndex = 1
        '
        'SenhaTextBox
        '
        Me.SenhaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "senha", True))
        Me.SenhaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.SenhaTextBox.Location = New System.Drawing.Point(326, 121)
        Me.SenhaTextBox.MaxLength = 10
        Me.SenhaTextBox.Name = "SenhaTextBox"
        Me.SenhaTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.SenhaTextBox.Size = New System.Drawing.Size(281, 24)
        Me.SenhaTextBox.TabIndex = 2
        '
        'EstabelecimentonomeTextBox
        '
        Me.EstabelecimentonomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "estabelecimentonome", True))
        Me.EstabelecimentonomeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.EstabelecimentonomeTextBox.Location = New System.Drawing.Point(326, 202)
        Me.EstabelecimentonomeTextBox.MaxLength = 50
        Me.EstabelecimentonomeTextBox.Name = "EstabelecimentonomeTextBox"
        Me.EstabelecimentonomeTextBox.Size = New System.Drawing.Size(281, 24)
        Me.EstabelecimentonomeTextBox.TabIndex = 4
        '
        'CnpjTextBox
        '
        Me.CnpjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "cnpj", True))
        Me.CnpjTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.CnpjTextBox.Location = New System.Drawing.Point(326, 244)
        Me.CnpjTextBox.MaxLength = 14
        Me.CnpjTextBox.Name = "CnpjTextBox"
        Me.CnpjTextBox.Size = New System.Drawing.Size(281, 24)
        Me.CnpjTextBox.TabIndex = 5
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.EnderecoTextBox.Location = New System.Drawing.Point(326, 327)
        Me.EnderecoTextBox.MaxLength = 70
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(281, 24)
        Me.EnderecoTextBox.TabIndex = 7
        '
        'TipoComboBox
        '
        Me.TipoComboBox.BackColor = System.Drawing.Color.White
        Me.TipoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "tipo", True))
        Me.TipoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TipoComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TipoComboBox.FormattingEnabled = True
        Me.TipoComboBox.Items.AddRange(New Object() {"Pessoa Física", "Pessoa Jurídica"})
        Me.TipoComboBox.Location = New System.Drawing.Point(326, 285)
        Me.TipoComboBox.MaxLength = 15
        Me.TipoComboBox.Name = "TipoComboBox"
        Me.TipoComboBox.Size = New System.Drawing.Size(281, 26)
        Me.TipoComboBox.TabIndex = 6
        '
        'PerfilComboBox
        '
        Me.PerfilComboBox.BackColor = System.Drawing.Color.White
        Me.PerfilComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "perfil", True))
        Me.PerfilComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PerfilComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.PerfilComboBox.FormattingEnabled = True
        Me.PerfilComboBox.Items.AddRange(New Object() {"Operador", "Administrador"})
        Me.PerfilComboBox.Location = New System.Drawing.Point(326, 162)
        Me.PerfilComboBox.MaxLength = 25
        Me.PerfilComboBox.Name = "PerfilComboBox"
        Me.PerfilComboBox.Size = New System.Drawing.Size(281, 26)
        Me.PerfilComboBox.TabIndex = 3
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
        Me.Button1.Location = New System.Drawing.Point(308, 413)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(188, 37)
        Me.Button1.TabIndex = 9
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
        Me.salvar.Location = New System.Drawing.Point(308, 366)
        Me.salvar.Name = "salvar"
        Me.salvar.Size = New System.Drawing.Size(188, 37)
        Me.salvar.TabIndex = 8
        Me.salvar.Text = "Confirmar e Salvar Cadastro"
        Me.salvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salvar.UseVisualStyleBackColor = False
        '
        'cadastro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(760, 461)
        Me.ControlBox = False
        Me.Controls.Add(Label1)
        Me.Controls.Add(EnderecoLabel)
        Me.Controls.Add(EstabelecimentonomeLabel)
        Me.Controls.Add(LoginLabel)
        Me.Controls.Add(TipoLabel)
        Me.Controls.Add(SenhaLabel)
        Me.Controls.Add(CnpjLabel)
        Me.Controls.Add(PerfilLabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PerfilComboBox)
        Me.Controls.Add(Me.salvar)
        Me.Controls.Add(Me.TipoComboBox)
        Me.Controls.Add(Me.CódigoTextBox)
        Me.Controls.Add(Me.LoginTextBox)
        Me.Controls.Add(Me.SenhaTextBox)
        Me.Controls.Add(Me.EstabelecimentonomeTextBox)
        Me.Controls.Add(Me.CnpjTextBox)
        Me.Controls.Add(Me.EnderecoTextBox)
        Me.Controls.Add(Me.UsuariosBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(776, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(776, 500)
        Me.Name = "cadastro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                           " & _
            "Sistema de Gerenciamento - Cadastrar Usuários no Sistema"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UsuariosBindingNavigator.ResumeLayout(False)
        Me.UsuariosBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents UsuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuariosTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents UsuariosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UsuariosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CódigoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SenhaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstabelecimentonomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CnpjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PerfilComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents salvar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TipoComboBox As System.Windows.Forms.ComboBox
End Class
