<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class funcCadastro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(funcCadastro))
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TfuncionariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TfuncionariosTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfuncionariosTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.MatriculaTextBox = New System.Windows.Forms.TextBox()
        Me.NomeTextBox = New System.Windows.Forms.TextBox()
        Me.CargoTextBox = New System.Windows.Forms.TextBox()
        Me.EnderecoTextBox = New System.Windows.Forms.TextBox()
        Me.AdmissaoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.salvar = New System.Windows.Forms.Button()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.SalárioTextBox = New System.Windows.Forms.TextBox()
        SalárioLabel = New System.Windows.Forms.Label()
        TelefoneLabel = New System.Windows.Forms.Label()
        AdmissaoLabel = New System.Windows.Forms.Label()
        EnderecoLabel = New System.Windows.Forms.Label()
        CargoLabel = New System.Windows.Forms.Label()
        NomeLabel = New System.Windows.Forms.Label()
        MatriculaLabel = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TfuncionariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SalárioLabel
        '
        SalárioLabel.AutoSize = True
        SalárioLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        SalárioLabel.Location = New System.Drawing.Point(198, 244)
        SalárioLabel.Name = "SalárioLabel"
        SalárioLabel.Size = New System.Drawing.Size(59, 20)
        SalárioLabel.TabIndex = 24
        SalárioLabel.Text = "Salário:"
        '
        'TelefoneLabel
        '
        TelefoneLabel.AutoSize = True
        TelefoneLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TelefoneLabel.Location = New System.Drawing.Point(188, 210)
        TelefoneLabel.Name = "TelefoneLabel"
        TelefoneLabel.Size = New System.Drawing.Size(69, 20)
        TelefoneLabel.TabIndex = 23
        TelefoneLabel.Text = "Telefone:"
        '
        'AdmissaoLabel
        '
        AdmissaoLabel.AutoSize = True
        AdmissaoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        AdmissaoLabel.Location = New System.Drawing.Point(180, 177)
        AdmissaoLabel.Name = "AdmissaoLabel"
        AdmissaoLabel.Size = New System.Drawing.Size(76, 20)
        AdmissaoLabel.TabIndex = 22
        AdmissaoLabel.Text = "Admissão:"
        '
        'EnderecoLabel
        '
        EnderecoLabel.AutoSize = True
        EnderecoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EnderecoLabel.Location = New System.Drawing.Point(181, 142)
        EnderecoLabel.Name = "EnderecoLabel"
        EnderecoLabel.Size = New System.Drawing.Size(75, 20)
        EnderecoLabel.TabIndex = 21
        EnderecoLabel.Text = "Endereço:"
        '
        'CargoLabel
        '
        CargoLabel.AutoSize = True
        CargoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        CargoLabel.Location = New System.Drawing.Point(205, 108)
        CargoLabel.Name = "CargoLabel"
        CargoLabel.Size = New System.Drawing.Size(51, 20)
        CargoLabel.TabIndex = 20
        CargoLabel.Text = "Cargo:"
        '
        'NomeLabel
        '
        NomeLabel.AutoSize = True
        NomeLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        NomeLabel.Location = New System.Drawing.Point(206, 74)
        NomeLabel.Name = "NomeLabel"
        NomeLabel.Size = New System.Drawing.Size(51, 20)
        NomeLabel.TabIndex = 19
        NomeLabel.Text = "Nome:"
        '
        'MatriculaLabel
        '
        MatriculaLabel.AutoSize = True
        MatriculaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        MatriculaLabel.Location = New System.Drawing.Point(180, 40)
        MatriculaLabel.Name = "MatriculaLabel"
        MatriculaLabel.Size = New System.Drawing.Size(76, 20)
        MatriculaLabel.TabIndex = 18
        MatriculaLabel.Text = "Matrícula:"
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
        Me.MatriculaTextBox.Location = New System.Drawing.Point(265, 37)
        Me.MatriculaTextBox.Name = "MatriculaTextBox"
        Me.MatriculaTextBox.ReadOnly = True
        Me.MatriculaTextBox.Size = New System.Drawing.Size(318, 25)
        Me.MatriculaTextBox.TabIndex = 2
        '
        'NomeTextBox
        '
        Me.NomeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "nome", True))
        Me.NomeTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.NomeTextBox.Location = New System.Drawing.Point(265, 71)
        Me.NomeTextBox.Name = "NomeTextBox"
        Me.NomeTextBox.Size = New System.Drawing.Size(318, 25)
        Me.NomeTextBox.TabIndex = 4
        '
        'CargoTextBox
        '
        Me.CargoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "cargo", True))
        Me.CargoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.CargoTextBox.Location = New System.Drawing.Point(265, 105)
        Me.CargoTextBox.Name = "CargoTextBox"
        Me.CargoTextBox.Size = New System.Drawing.Size(318, 25)
        Me.CargoTextBox.TabIndex = 6
        '
        'EnderecoTextBox
        '
        Me.EnderecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "endereco", True))
        Me.EnderecoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.EnderecoTextBox.Location = New System.Drawing.Point(265, 139)
        Me.EnderecoTextBox.Name = "EnderecoTextBox"
        Me.EnderecoTextBox.Size = New System.Drawing.Size(318, 25)
        Me.EnderecoTextBox.TabIndex = 8
        '
        'AdmissaoDateTimePicker
        '
        Me.AdmissaoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TfuncionariosBindingSource, "admissao", True))
        Me.AdmissaoDateTimePicker.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.AdmissaoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AdmissaoDateTimePicker.Location = New System.Drawing.Point(265, 173)
        Me.AdmissaoDateTimePicker.Name = "AdmissaoDateTimePicker"
        Me.AdmissaoDateTimePicker.Size = New System.Drawing.Size(318, 25)
        Me.AdmissaoDateTimePicker.TabIndex = 10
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
        Me.Button1.Location = New System.Drawing.Point(283, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(189, 37)
        Me.Button1.TabIndex = 16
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
        Me.salvar.Location = New System.Drawing.Point(283, 293)
        Me.salvar.Name = "salvar"
        Me.salvar.Size = New System.Drawing.Size(189, 37)
        Me.salvar.TabIndex = 15
        Me.salvar.Text = "Confirmar e Salvar Cadastro"
        Me.salvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salvar.UseVisualStyleBackColor = False
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "telefone", True))
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.MaskedTextBox1.Location = New System.Drawing.Point(266, 206)
        Me.MaskedTextBox1.Mask = "(99) 0000-0000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(316, 25)
        Me.MaskedTextBox1.TabIndex = 17
        '
        'SalárioTextBox
        '
        Me.SalárioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfuncionariosBindingSource, "salário", True))
        Me.SalárioTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.SalárioTextBox.Location = New System.Drawing.Point(265, 241)
        Me.SalárioTextBox.Name = "SalárioTextBox"
        Me.SalárioTextBox.Size = New System.Drawing.Size(318, 25)
        Me.SalárioTextBox.TabIndex = 14
        '
        'funcCadastro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(754, 391)
        Me.ControlBox = False
        Me.Controls.Add(MatriculaLabel)
        Me.Controls.Add(NomeLabel)
        Me.Controls.Add(CargoLabel)
        Me.Controls.Add(EnderecoLabel)
        Me.Controls.Add(AdmissaoLabel)
        Me.Controls.Add(TelefoneLabel)
        Me.Controls.Add(SalárioLabel)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.salvar)
        Me.Controls.Add(Me.MatriculaTextBox)
        Me.Controls.Add(Me.NomeTextBox)
        Me.Controls.Add(Me.CargoTextBox)
        Me.Controls.Add(Me.EnderecoTextBox)
        Me.Controls.Add(Me.AdmissaoDateTimePicker)
        Me.Controls.Add(Me.SalárioTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(770, 430)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(770, 430)
        Me.Name = "funcCadastro"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                       Siste" & _
    "ma de Gerenciamento - Cadastrar Funcionários no Sistema"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TfuncionariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents salvar As System.Windows.Forms.Button
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SalárioTextBox As System.Windows.Forms.TextBox
End Class
