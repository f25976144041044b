<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConsultaPreco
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConsultaPreco))
        Me.codigodoproduto = New System.Windows.Forms.TextBox()
        Me.nomedoproduto = New System.Windows.Forms.TextBox()
        Me.precounitario = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.precounitario2 = New System.Windows.Forms.TextBox()
        Me.DataGridView10 = New System.Windows.Forms.DataGridView()
        Me.ProdutorecebidoTextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TrecebermercadoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrecebermercadoriasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.IdprodutoTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'codigodoproduto
        '
        Me.codigodoproduto.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.codigodoproduto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.codigodoproduto.Font = New System.Drawing.Font("Franklin Gothic Heavy", 26.25!)
        Me.codigodoproduto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.codigodoproduto.Location = New System.Drawing.Point(194, 85)
        Me.codigodoproduto.Name = "codigodoproduto"
        Me.codigodoproduto.Size = New System.Drawing.Size(296, 40)
        Me.codigodoproduto.TabIndex = 106
        Me.codigodoproduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nomedoproduto
        '
        Me.nomedoproduto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nomedoproduto.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.nomedoproduto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.nomedoproduto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.nomedoproduto.Font = New System.Drawing.Font("Franklin Gothic Demi", 22.0!)
        Me.nomedoproduto.ForeColor = System.Drawing.Color.White
        Me.nomedoproduto.Location = New System.Drawing.Point(6, 195)
        Me.nomedoproduto.Name = "nomedoproduto"
        Me.nomedoproduto.ReadOnly = True
        Me.nomedoproduto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.nomedoproduto.Size = New System.Drawing.Size(677, 34)
        Me.nomedoproduto.TabIndex = 151
        Me.nomedoproduto.TabStop = False
        Me.nomedoproduto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'precounitario
        '
        Me.precounitario.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.precounitario.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.precounitario.Font = New System.Drawing.Font("Franklin Gothic Heavy", 32.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.precounitario.ForeColor = System.Drawing.Color.Red
        Me.precounitario.Location = New System.Drawing.Point(194, 126)
        Me.precounitario.Name = "precounitario"
        Me.precounitario.ReadOnly = True
        Me.precounitario.Size = New System.Drawing.Size(296, 49)
        Me.precounitario.TabIndex = 152
        Me.precounitario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Franklin Gothic Demi", 36.0!)
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(3, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox2.Size = New System.Drawing.Size(680, 55)
        Me.TextBox2.TabIndex = 151
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label1.Location = New System.Drawing.Point(15, 160)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 13)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "( Enter = Inserir na Lista )"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(565, 160)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 161
        Me.Label2.Text = "( Esc = Limpar / Sair )"
        '
        'precounitario2
        '
        Me.precounitario2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.precounitario2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.precounitario2.Font = New System.Drawing.Font("Franklin Gothic Heavy", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.precounitario2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.precounitario2.Location = New System.Drawing.Point(68, 15)
        Me.precounitario2.Name = "precounitario2"
        Me.precounitario2.ReadOnly = True
        Me.precounitario2.Size = New System.Drawing.Size(20, 19)
        Me.precounitario2.TabIndex = 162
        Me.precounitario2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridView10
        '
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.AllowUserToDeleteRows = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Location = New System.Drawing.Point(22, 18)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.ReadOnly = True
        Me.DataGridView10.RowHeadersVisible = False
        Me.DataGridView10.Size = New System.Drawing.Size(25, 14)
        Me.DataGridView10.TabIndex = 148
        '
        'ProdutorecebidoTextBox1
        '
        Me.ProdutorecebidoTextBox1.Location = New System.Drawing.Point(776, 13)
        Me.ProdutorecebidoTextBox1.Name = "ProdutorecebidoTextBox1"
        Me.ProdutorecebidoTextBox1.Size = New System.Drawing.Size(13, 20)
        Me.ProdutorecebidoTextBox1.TabIndex = 150
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Franklin Gothic Demi", 30.0!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(169, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(349, 47)
        Me.Label3.TabIndex = 163
        Me.Label3.Text = "Consulta de Preço "
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.ProdutorecebidoTextBox1)
        Me.Panel1.Location = New System.Drawing.Point(459, 18)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(9)
        Me.Panel1.Size = New System.Drawing.Size(48, 19)
        Me.Panel1.TabIndex = 152
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Franklin Gothic Demi", 32.0!)
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(4, 189)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(680, 49)
        Me.TextBox1.TabIndex = 164
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(293, 69)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 13)
        Me.Label4.TabIndex = 165
        Me.Label4.Text = "Código do Produto:"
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
        'IdprodutoTextBox
        '
        Me.IdprodutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrecebermercadoriasBindingSource, "idproduto", True))
        Me.IdprodutoTextBox.Location = New System.Drawing.Point(53, 17)
        Me.IdprodutoTextBox.Name = "IdprodutoTextBox"
        Me.IdprodutoTextBox.Size = New System.Drawing.Size(18, 20)
        Me.IdprodutoTextBox.TabIndex = 167
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Franklin Gothic Demi", 15.0!, System.Drawing.FontStyle.Italic)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(263, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(164, 25)
        Me.Label5.TabIndex = 168
        Me.Label5.Text = "Produto Inserido!"
        Me.Label5.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(618, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 169
        Me.Label6.Text = "6"
        '
        'DataGridView3
        '
        Me.DataGridView3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Location = New System.Drawing.Point(4, 63)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(679, 122)
        Me.DataGridView3.TabIndex = 170
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(99, 55)
        Me.Panel2.TabIndex = 188
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Location = New System.Drawing.Point(7, 8)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(41, 41)
        Me.Panel7.TabIndex = 185
        '
        'FormConsultaPreco
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(687, 242)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.precounitario)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nomedoproduto)
        Me.Controls.Add(Me.codigodoproduto)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView10)
        Me.Controls.Add(Me.IdprodutoTextBox)
        Me.Controls.Add(Me.precounitario2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DataGridView3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(687, 242)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(687, 242)
        Me.Name = "FormConsultaPreco"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents codigodoproduto As System.Windows.Forms.TextBox
    Friend WithEvents nomedoproduto As System.Windows.Forms.TextBox
    Friend WithEvents precounitario As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents precounitario2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView10 As System.Windows.Forms.DataGridView
    Friend WithEvents ProdutorecebidoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TrecebermercadoriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrecebermercadoriasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IdprodutoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
End Class
