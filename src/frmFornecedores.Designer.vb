<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFornecedores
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
        Dim EmpresaLabel As System.Windows.Forms.Label
        Dim ResponsavelLabel As System.Windows.Forms.Label
        Dim TelefoneLabel As System.Windows.Forms.Label
        Dim SegmentoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFornecedores))
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TfornecedoresBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TfornecedoresTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfornecedoresTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.EmpresaTextBox = New System.Windows.Forms.TextBox()
        Me.ResponsavelTextBox = New System.Windows.Forms.TextBox()
        Me.TelefoneTextBox = New System.Windows.Forms.TextBox()
        Me.SegmentoTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.salvar = New System.Windows.Forms.Button()
        EmpresaLabel = New System.Windows.Forms.Label()
        ResponsavelLabel = New System.Windows.Forms.Label()
        TelefoneLabel = New System.Windows.Forms.Label()
        SegmentoLabel = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TfornecedoresBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EmpresaLabel
        '
        EmpresaLabel.AutoSize = True
        EmpresaLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        EmpresaLabel.Location = New System.Drawing.Point(188, 103)
        EmpresaLabel.Name = "EmpresaLabel"
        EmpresaLabel.Size = New System.Drawing.Size(70, 20)
        EmpresaLabel.TabIndex = 12
        EmpresaLabel.Text = "Empresa:"
        '
        'ResponsavelLabel
        '
        ResponsavelLabel.AutoSize = True
        ResponsavelLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        ResponsavelLabel.Location = New System.Drawing.Point(166, 137)
        ResponsavelLabel.Name = "ResponsavelLabel"
        ResponsavelLabel.Size = New System.Drawing.Size(96, 20)
        ResponsavelLabel.TabIndex = 13
        ResponsavelLabel.Text = "Responsável:"
        '
        'TelefoneLabel
        '
        TelefoneLabel.AutoSize = True
        TelefoneLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        TelefoneLabel.Location = New System.Drawing.Point(190, 171)
        TelefoneLabel.Name = "TelefoneLabel"
        TelefoneLabel.Size = New System.Drawing.Size(69, 20)
        TelefoneLabel.TabIndex = 14
        TelefoneLabel.Text = "Telefone:"
        '
        'SegmentoLabel
        '
        SegmentoLabel.AutoSize = True
        SegmentoLabel.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.0!)
        SegmentoLabel.Location = New System.Drawing.Point(180, 205)
        SegmentoLabel.Name = "SegmentoLabel"
        SegmentoLabel.Size = New System.Drawing.Size(79, 20)
        SegmentoLabel.TabIndex = 15
        SegmentoLabel.Text = "Segmento:"
        '
        'sistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TfornecedoresBindingSource
        '
        Me.TfornecedoresBindingSource.DataMember = "tfornecedores"
        Me.TfornecedoresBindingSource.DataSource = Me.SistemaDataSet
        '
        'TfornecedoresTableAdapter
        '
        Me.TfornecedoresTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tfornecedoresTableAdapter = Me.TfornecedoresTableAdapter
        Me.TableAdapterManager.tfuncionariosTableAdapter = Nothing
        Me.TableAdapterManager.titensdavendaTableAdapter = Nothing
        Me.TableAdapterManager.tprodutosTableAdapter = Nothing
        Me.TableAdapterManager.trecebermercadoriasTableAdapter = Nothing
        Me.TableAdapterManager.tvendas2TableAdapter = Nothing
        Me.TableAdapterManager.tvendasTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usuariosTableAdapter = Nothing
        '
        'EmpresaTextBox
        '
        Me.EmpresaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfornecedoresBindingSource, "empresa", True))
        Me.EmpresaTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.EmpresaTextBox.Location = New System.Drawing.Point(264, 103)
        Me.EmpresaTextBox.Name = "EmpresaTextBox"
        Me.EmpresaTextBox.Size = New System.Drawing.Size(358, 25)
        Me.EmpresaTextBox.TabIndex = 2
        '
        'ResponsavelTextBox
        '
        Me.ResponsavelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfornecedoresBindingSource, "responsavel", True))
        Me.ResponsavelTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.ResponsavelTextBox.Location = New System.Drawing.Point(264, 137)
        Me.ResponsavelTextBox.Name = "ResponsavelTextBox"
        Me.ResponsavelTextBox.Size = New System.Drawing.Size(358, 25)
        Me.ResponsavelTextBox.TabIndex = 4
        '
        'TelefoneTextBox
        '
        Me.TelefoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfornecedoresBindingSource, "telefone", True))
        Me.TelefoneTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.TelefoneTextBox.Location = New System.Drawing.Point(264, 171)
        Me.TelefoneTextBox.Name = "TelefoneTextBox"
        Me.TelefoneTextBox.Size = New System.Drawing.Size(358, 25)
        Me.TelefoneTextBox.TabIndex = 6
        '
        'SegmentoTextBox
        '
        Me.SegmentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TfornecedoresBindingSource, "segmento", True))
        Me.SegmentoTextBox.Font = New System.Drawing.Font("Franklin Gothic Medium", 11.25!)
        Me.SegmentoTextBox.Location = New System.Drawing.Point(264, 205)
        Me.SegmentoTextBox.Name = "SegmentoTextBox"
        Me.SegmentoTextBox.Size = New System.Drawing.Size(358, 25)
        Me.SegmentoTextBox.TabIndex = 8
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
        Me.Button1.Location = New System.Drawing.Point(296, 360)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(188, 37)
        Me.Button1.TabIndex = 11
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
        Me.salvar.Location = New System.Drawing.Point(296, 313)
        Me.salvar.Name = "salvar"
        Me.salvar.Size = New System.Drawing.Size(188, 37)
        Me.salvar.TabIndex = 10
        Me.salvar.Text = "Confirmar e Salvar Cadastro"
        Me.salvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salvar.UseVisualStyleBackColor = False
        '
        'frmFornecedores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(765, 427)
        Me.ControlBox = False
        Me.Controls.Add(EmpresaLabel)
        Me.Controls.Add(ResponsavelLabel)
        Me.Controls.Add(TelefoneLabel)
        Me.Controls.Add(SegmentoLabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.salvar)
        Me.Controls.Add(Me.EmpresaTextBox)
        Me.Controls.Add(Me.ResponsavelTextBox)
        Me.Controls.Add(Me.TelefoneTextBox)
        Me.Controls.Add(Me.SegmentoTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(781, 466)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(781, 466)
        Me.Name = "frmFornecedores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                Sistema d" & _
            "e Gerenciamento - Cadastrar Fornecedores no Sistema"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TfornecedoresBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TfornecedoresBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TfornecedoresTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tfornecedoresTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents EmpresaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResponsavelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SegmentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents salvar As System.Windows.Forms.Button
End Class
