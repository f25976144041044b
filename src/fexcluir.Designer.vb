<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fexcluir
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
        Dim CnpjLabel As System.Windows.Forms.Label
        Dim EnderecoLabel As System.Windows.Forms.Label
        Dim EstabelecimentonomeLabel As System.Windows.Forms.Label
        Dim LoginLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fexcluir))
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsuariosTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.UsuariosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.LoginTextBox = New System.Windows.Forms.TextBox()
        Me.SenhaTextBox = New System.Windows.Forms.TextBox()
        Me.PerfilTextBox = New System.Windows.Forms.TextBox()
        Me.EstabelecimentonomeTextBox = New System.Windows.Forms.TextBox()
        Me.CnpjTextBox = New System.Windows.Forms.TextBox()
        Me.TipoTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CódigoTextBox = New System.Windows.Forms.TextBox()
        Me.confirmarexclusao = New System.Windows.Forms.Button()
        EnderecoLabel = New System.Windows.Forms.Label()
        EstabelecimentonomeLabel = New System.Windows.Forms.Label()
        LoginLabel = New System.Windows.Forms.Label()
        Dim SenhaLabel As System.Windows.Forms.Label
        Dim TipoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        SenhaLabel = New System.Windows.Forms.Label()
        CnpjLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsuariosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UsuariosBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'EnderecoLabel
        '
        EnderecoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EnderecoLabel.Location = New System.Drawing.Point(99, 323)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(209, 20)
        EnderecoLabel.TabIndex = 102
        EnderecoLabel.Text = "Endereço do Estabelecimento:"
        EnderecoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EstabelecimentonomeLabel
        '
        EstabelecimentonomeLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        EstabelecimentonomeLabel.AutoSize = True
        EstabelecimentonomeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EstabelecimentonomeLabel.Location = New System.Drawing.Point(53, 197)
        EstabelecimentonomeLabel.Name = "EstabelecimentonomeLabel"
        EstabelecimentonomeLabel.Size = New System.Drawing.Size(255, 20)
        EstabelecimentonomeLabel.TabIndex = 99
        EstabelecimentonomeLabel.Text = "Nome do Estabelecimento Comercial:"
        EstabelecimentonomeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LoginLabel
        '
        LoginLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        LoginLabel.AutoSize = True
        LoginLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        LoginLabel.Location = New System.Drawing.Point(185, 77)
        LoginLabel.Name = "LoginLabel"
        LoginLabel.Size = New System.Drawing.Size(123, 20)
        LoginLabel.TabIndex = 96
        LoginLabel.Text = "Login do Usuário:"
        LoginLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TipoLabel
        '
        TipoLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        TipoLabel.AutoSize = True
        TipoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TipoLabel.Location = New System.Drawing.Point(134, 280)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(174, 20)
        TipoLabel.TabIndex = 101
        TipoLabel.Text = "Tipo do Estabelecimento:"
        TipoLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SenhaLabel
        '
        SenhaLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        SenhaLabel.AutoSize = True
        SenhaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        SenhaLabel.Location = New System.Drawing.Point(180, 117)
        SenhaLabel.Name = "SenhaLabel"
        SenhaLabel.Size = New System.Drawing.Size(128, 20)
        SenhaLabel.TabIndex = 97
        SenhaLabel.Text = "Senha do Usuário:"
        SenhaLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CnpjLabel
        '
        CnpjLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        CnpjLabel.AutoSize = True
        CnpjLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CnpjLabel.Location = New System.Drawing.Point(127, 239)
        CnpjLabel.Name = "CnpjLabel"
        CnpjLabel.Size = New System.Drawing.Size(181, 20)
        CnpjLabel.TabIndex = 100
        CnpjLabel.Text = "CNPJ do Estabelecimento:"
        CnpjLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        Label1.Location = New System.Drawing.Point(208, 156)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(99, 20)
        Label1.TabIndex = 103
        Label1.Text = "Tipo do Perfil:"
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
        Me.UsuariosBindingNavigator.AddNewItem = Nothing
        Me.UsuariosBindingNavigator.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.UsuariosBindingNavigator.BindingSource = Me.UsuariosBindingSource
        Me.UsuariosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UsuariosBindingNavigator.DeleteItem = Nothing
        Me.UsuariosBindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.UsuariosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.UsuariosBindingNavigator.Location = New System.Drawing.Point(-7, 11)
        Me.UsuariosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UsuariosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UsuariosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UsuariosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UsuariosBindingNavigator.Name = "UsuariosBindingNavigator"
        Me.UsuariosBindingNavigator.Padding = New System.Windows.Forms.Padding(0)
        Me.UsuariosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UsuariosBindingNavigator.Size = New System.Drawing.Size(580, 33)
        Me.UsuariosBindingNavigator.TabIndex = 0
        Me.UsuariosBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 30)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Padding = New System.Windows.Forms.Padding(5)
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(128, 30)
        Me.BindingNavigatorMoveFirstItem.Text = "Primeiro Registro"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(116, 30)
        Me.BindingNavigatorMovePreviousItem.Text = "Registro Anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 33)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Registro Atual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 33)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(117, 30)
        Me.BindingNavigatorMoveNextItem.Text = "Próximo Registro"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(109, 30)
        Me.BindingNavigatorMoveLastItem.Text = "Último Registro"
        '
        'LoginTextBox
        '
        Me.LoginTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "login", True))
        Me.LoginTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.LoginTextBox.Location = New System.Drawing.Point(310, 75)
        Me.LoginTextBox.Name = "LoginTextBox"
        Me.LoginTextBox.ReadOnly = True
        Me.LoginTextBox.Size = New System.Drawing.Size(315, 24)
        Me.LoginTextBox.TabIndex = 1
        '
        'SenhaTextBox
        '
        Me.SenhaTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SenhaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "senha", True))
        Me.SenhaTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.SenhaTextBox.Location = New System.Drawing.Point(310, 116)
        Me.SenhaTextBox.Name = "SenhaTextBox"
        Me.SenhaTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.SenhaTextBox.ReadOnly = True
        Me.SenhaTextBox.Size = New System.Drawing.Size(315, 24)
        Me.SenhaTextBox.TabIndex = 2
        '
        'PerfilTextBox
        '
        Me.PerfilTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PerfilTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "perfil", True))
        Me.PerfilTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.PerfilTextBox.Location = New System.Drawing.Point(310, 155)
        Me.PerfilTextBox.Name = "PerfilTextBox"
        Me.PerfilTextBox.ReadOnly = True
        Me.PerfilTextBox.Size = New System.Drawing.Size(315, 24)
        Me.PerfilTextBox.TabIndex = 3
        '
        'EstabelecimentonomeTextBox
        '
        Me.EstabelecimentonomeTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.EstabelecimentonomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "estabelecimentonome", True))
        Me.EstabelecimentonomeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.EstabelecimentonomeTextBox.Location = New System.Drawing.Point(310, 195)
        Me.EstabelecimentonomeTextBox.Name = "EstabelecimentonomeTextBox"
        Me.EstabelecimentonomeTextBox.ReadOnly = True
        Me.EstabelecimentonomeTextBox.Size = New System.Drawing.Size(315, 24)
        Me.EstabelecimentonomeTextBox.TabIndex = 4
        '
        'CnpjTextBox
        '
        Me.CnpjTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CnpjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "cnpj", True))
        Me.CnpjTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.CnpjTextBox.Location = New System.Drawing.Point(310, 237)
        Me.CnpjTextBox.Name = "CnpjTextBox"
        Me.CnpjTextBox.ReadOnly = True
        Me.CnpjTextBox.Size = New System.Drawing.Size(315, 24)
        Me.CnpjTextBox.TabIndex = 5
        '
        'TipoTextBox
        '
        Me.TipoTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "tipo", True))
        Me.TipoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.TipoTextBox.Location = New System.Drawing.Point(310, 279)
        Me.TipoTextBox.Name = "TipoTextBox"
        Me.TipoTextBox.ReadOnly = True
        Me.TipoTextBox.Size = New System.Drawing.Size(315, 24)
        Me.TipoTextBox.TabIndex = 6
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.EnderecoTextBox.Location = New System.Drawing.Point(310, 321)
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.ReadOnly = True
        Me.EnderecoTextBox.Size = New System.Drawing.Size(315, 24)
        Me.EnderecoTextBox.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.UsuariosBindingNavigator)
        Me.Panel1.Location = New System.Drawing.Point(93, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(571, 50)
        Me.Panel1.TabIndex = 51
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
        Me.Button3.Location = New System.Drawing.Point(302, 413)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(187, 37)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Fechar Janela"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'CódigoTextBox
        '
        Me.CódigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Código", True))
        Me.CódigoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.CódigoTextBox.Location = New System.Drawing.Point(310, -31)
        Me.CódigoTextBox.Name = "CódigoTextBox"
        Me.CódigoTextBox.Size = New System.Drawing.Size(315, 24)
        Me.CódigoTextBox.TabIndex = 2
        '
        'confirmarexclusao
        '
        Me.confirmarexclusao.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.confirmarexclusao.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.confirmarexclusao.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.confirmarexclusao.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.confirmarexclusao.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.confirmarexclusao.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.confirmarexclusao.Image = My.Resources.Resources.ok11
        Me.confirmarexclusao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.confirmarexclusao.Location = New System.Drawing.Point(302, 366)
        Me.confirmarexclusao.Name = "confirmarexclusao"
        Me.confirmarexclusao.Size = New System.Drawing.Size(187, 37)
        Me.confirmarexclusao.TabIndex = 8
        Me.confirmarexclusao.Text = "Confirmar e Salvar Exclusão"
        Me.confirmarexclusao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.confirmarexclusao.UseVisualStyleBackColor = False
        '
        'fexcluir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(760, 462)
        Me.ControlBox = False
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.confirmarexclusao)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(EnderecoLabel)
        Me.Controls.Add(EstabelecimentonomeLabel)
        Me.Controls.Add(LoginLabel)
        Me.Controls.Add(TipoLabel)
        Me.Controls.Add(SenhaLabel)
        Me.Controls.Add(CnpjLabel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CódigoTextBox)
        Me.Controls.Add(Me.LoginTextBox)
        Me.Controls.Add(Me.SenhaTextBox)
        Me.Controls.Add(Me.PerfilTextBox)
        Me.Controls.Add(Me.EstabelecimentonomeTextBox)
        Me.Controls.Add(Me.CnpjTextBox)
        Me.Controls.Add(Me.TipoTextBox)
        Me.Controls.Add(Me.EnderecoTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(776, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(776, 500)
        Me.Name = "fexcluir"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                             " &
    "Sistema de Gerenciamento - Excluir Usuários do Sistema"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsuariosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UsuariosBindingNavigator.ResumeLayout(False)
        Me.UsuariosBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents UsuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsuariosTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents UsuariosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LoginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SenhaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PerfilTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EstabelecimentonomeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CnpjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TipoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnderecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CódigoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents confirmarexclusao As System.Windows.Forms.Button
End Class
