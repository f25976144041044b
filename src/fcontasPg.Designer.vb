<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fcontasPg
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
        Dim CodLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DescricaoLabel As System.Windows.Forms.Label
        Dim ValorliquidoLabel As System.Windows.Forms.Label
        Dim FormaPagamentoLabel As System.Windows.Forms.Label
        Dim VencimentoLabel As System.Windows.Forms.Label
        Dim ObservacoesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fcontasPg))
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Me.Tcontas1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Tcontas1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Tcontas1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTextBox = New System.Windows.Forms.TextBox()
        Me.DescricaoTextBox = New System.Windows.Forms.TextBox()
        Me.ClassificacaoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorliquidoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorfaturadoTextBox = New System.Windows.Forms.TextBox()
        Me.FormaPagamentoTextBox = New System.Windows.Forms.TextBox()
        Me.VencimentoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ObservacoesTextBox = New System.Windows.Forms.TextBox()
        Me.Forma1TextBox = New System.Windows.Forms.TextBox()
        Me.Forma2TextBox = New System.Windows.Forms.TextBox()
        Me.salvar = New System.Windows.Forms.Button()
        Me.cmbComponentes = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboFormaPagamento = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.FillByAbertaAtualToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Forma2ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Forma2ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Forma1ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Forma1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByAbertaAtualToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Tcontas1TableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontas1TableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.datinha = New System.Windows.Forms.TextBox()
        CodLabel = New System.Windows.Forms.Label()
        DescricaoLabel = New System.Windows.Forms.Label()
        ValorliquidoLabel = New System.Windows.Forms.Label()
        FormaPagamentoLabel = New System.Windows.Forms.Label()
        VencimentoLabel = New System.Windows.Forms.Label()
        ObservacoesLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.Tcontas1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tcontas1BindingNavigator.SuspendLayout()
        CType(Me.Tcontas1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tcontas1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.FillByAbertaAtualToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'CodLabel
        '
        CodLabel.AutoSize = True
        CodLabel.Location = New System.Drawing.Point(134, -22)
        CodLabel.Name = "CodLabel"
        CodLabel.Size = New System.Drawing.Size(36, 21)
        CodLabel.TabIndex = 2
        CodLabel.Text = "cod:"
        '
        'DescricaoLabel
        '
        DescricaoLabel.AutoSize = True
        DescricaoLabel.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DescricaoLabel.Location = New System.Drawing.Point(68, 72)
        DescricaoLabel.Name = "DescricaoLabel"
        DescricaoLabel.Size = New System.Drawing.Size(72, 21)
        DescricaoLabel.TabIndex = 6
        DescricaoLabel.Text = "Descrição:"
        '
        'ValorliquidoLabel
        '
        ValorliquidoLabel.AutoSize = True
        ValorliquidoLabel.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValorliquidoLabel.Location = New System.Drawing.Point(331, 46)
        ValorliquidoLabel.Name = "ValorliquidoLabel"
        ValorliquidoLabel.Size = New System.Drawing.Size(91, 21)
        ValorliquidoLabel.TabIndex = 10
        ValorliquidoLabel.Text = "Valor Liquido:"
        '
        'FormaPagamentoLabel
        '
        FormaPagamentoLabel.AutoSize = True
        FormaPagamentoLabel.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormaPagamentoLabel.Location = New System.Drawing.Point(8, 106)
        FormaPagamentoLabel.Name = "FormaPagamentoLabel"
        FormaPagamentoLabel.Size = New System.Drawing.Size(136, 21)
        FormaPagamentoLabel.TabIndex = 14
        FormaPagamentoLabel.Text = "Forma de Pagamento:"
        '
        'VencimentoLabel
        '
        VencimentoLabel.AutoSize = True
        VencimentoLabel.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VencimentoLabel.Location = New System.Drawing.Point(339, 78)
        VencimentoLabel.Name = "VencimentoLabel"
        VencimentoLabel.Size = New System.Drawing.Size(82, 21)
        VencimentoLabel.TabIndex = 16
        VencimentoLabel.Text = "Vencimento:"
        '
        'ObservacoesLabel
        '
        ObservacoesLabel.AutoSize = True
        ObservacoesLabel.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ObservacoesLabel.Location = New System.Drawing.Point(334, 108)
        ObservacoesLabel.Name = "ObservacoesLabel"
        ObservacoesLabel.Size = New System.Drawing.Size(88, 21)
        ObservacoesLabel.TabIndex = 18
        ObservacoesLabel.Text = "Observações:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(42, 42)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(98, 21)
        Label1.TabIndex = 34
        Label1.Text = "Situação Atual:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(332, 155)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(275, 18)
        Label3.TabIndex = 35
        Label3.Text = "Não é possível cancelar o cadastro de contas a pagar"
        '
        'Tcontas1BindingNavigator
        '
        Me.Tcontas1BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tcontas1BindingNavigator.BindingSource = Me.Tcontas1BindingSource
        Me.Tcontas1BindingNavigator.CountItem = Nothing
        Me.Tcontas1BindingNavigator.DeleteItem = Nothing
        Me.Tcontas1BindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.Tcontas1BindingNavigator.GripMargin = New System.Windows.Forms.Padding(1)
        Me.Tcontas1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton1})
        Me.Tcontas1BindingNavigator.Location = New System.Drawing.Point(-5, 6)
        Me.Tcontas1BindingNavigator.MoveFirstItem = Nothing
        Me.Tcontas1BindingNavigator.MoveLastItem = Nothing
        Me.Tcontas1BindingNavigator.MoveNextItem = Nothing
        Me.Tcontas1BindingNavigator.MovePreviousItem = Nothing
        Me.Tcontas1BindingNavigator.Name = "Tcontas1BindingNavigator"
        Me.Tcontas1BindingNavigator.Padding = New System.Windows.Forms.Padding(0)
        Me.Tcontas1BindingNavigator.PositionItem = Nothing
        Me.Tcontas1BindingNavigator.Size = New System.Drawing.Size(810, 38)
        Me.Tcontas1BindingNavigator.TabIndex = 0
        Me.Tcontas1BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Margin = New System.Windows.Forms.Padding(2)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Padding = New System.Windows.Forms.Padding(7)
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(202, 34)
        Me.BindingNavigatorAddNewItem.Text = "Adicionar Nova Conta A Pagar"
        '
        'Tcontas1BindingSource
        '
        Me.Tcontas1BindingSource.DataMember = "tcontas1"
        Me.Tcontas1BindingSource.DataSource = Me.SistemaDataSet
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ToolStripButton2.Image = My.Resources.Resources.tick
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Margin = New System.Windows.Forms.Padding(0, 1, 2, 2)
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Padding = New System.Windows.Forms.Padding(7)
        Me.ToolStripButton2.Size = New System.Drawing.Size(172, 35)
        Me.ToolStripButton2.Text = "Pagar Conta Selecionada"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Margin = New System.Windows.Forms.Padding(2)
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Padding = New System.Windows.Forms.Padding(7)
        Me.ToolStripButton3.Size = New System.Drawing.Size(196, 34)
        Me.ToolStripButton3.Text = "Filtrar Contas Abertas do Mês"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Margin = New System.Windows.Forms.Padding(2, 2, 4, 2)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Padding = New System.Windows.Forms.Padding(7)
        Me.ToolStripButton1.Size = New System.Drawing.Size(215, 34)
        Me.ToolStripButton1.Text = "Mostrar Somente Contas Abertas"
        '
        'Tcontas1DataGridView
        '
        Me.Tcontas1DataGridView.AllowUserToAddRows = False
        Me.Tcontas1DataGridView.AllowUserToDeleteRows = False
        Me.Tcontas1DataGridView.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tcontas1DataGridView.AutoGenerateColumns = False
        Me.Tcontas1DataGridView.BackgroundColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 11.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Tcontas1DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Tcontas1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tcontas1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.Tcontas1DataGridView.DataSource = Me.Tcontas1BindingSource
        Me.Tcontas1DataGridView.EnableHeadersVisualStyles = False
        Me.Tcontas1DataGridView.Location = New System.Drawing.Point(24, 81)
        Me.Tcontas1DataGridView.Name = "Tcontas1DataGridView"
        Me.Tcontas1DataGridView.ReadOnly = True
        Me.Tcontas1DataGridView.RowHeadersVisible = False
        Me.Tcontas1DataGridView.Size = New System.Drawing.Size(980, 257)
        Me.Tcontas1DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cod"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Código"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "situacao"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Situação"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "descricao"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "classificacao"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Classificação"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 90
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "valorliquido"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Valor Líquido"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 105
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "valorfaturado"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Valor Faturado"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 105
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "formaPagamento"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Forma de Pagamento"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 95
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "vencimento"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Vencimento"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 85
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "observacoes"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OBS."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "forma1"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ano de Vencimento"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 75
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "forma2"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Cód. do Mês"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 75
        '
        'CodTextBox
        '
        Me.CodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "cod", True))
        Me.CodTextBox.Enabled = False
        Me.CodTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodTextBox.Location = New System.Drawing.Point(161, 74)
        Me.CodTextBox.Name = "CodTextBox"
        Me.CodTextBox.Size = New System.Drawing.Size(122, 17)
        Me.CodTextBox.TabIndex = 3
        '
        'SituacaoTextBox
        '
        Me.SituacaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "situacao", True))
        Me.SituacaoTextBox.Enabled = False
        Me.SituacaoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SituacaoTextBox.Location = New System.Drawing.Point(144, 42)
        Me.SituacaoTextBox.Name = "SituacaoTextBox"
        Me.SituacaoTextBox.Size = New System.Drawing.Size(158, 23)
        Me.SituacaoTextBox.TabIndex = 5
        '
        'DescricaoTextBox
        '
        Me.DescricaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "descricao", True))
        Me.DescricaoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescricaoTextBox.Location = New System.Drawing.Point(169, 73)
        Me.DescricaoTextBox.Name = "DescricaoTextBox"
        Me.DescricaoTextBox.Size = New System.Drawing.Size(114, 17)
        Me.DescricaoTextBox.TabIndex = 7
        '
        'ClassificacaoTextBox
        '
        Me.ClassificacaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "classificacao", True))
        Me.ClassificacaoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassificacaoTextBox.Location = New System.Drawing.Point(169, 106)
        Me.ClassificacaoTextBox.Name = "ClassificacaoTextBox"
        Me.ClassificacaoTextBox.Size = New System.Drawing.Size(94, 23)
        Me.ClassificacaoTextBox.TabIndex = 9
        '
        'ValorliquidoTextBox
        '
        Me.ValorliquidoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "valorliquido", True))
        Me.ValorliquidoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorliquidoTextBox.Location = New System.Drawing.Point(423, 44)
        Me.ValorliquidoTextBox.Name = "ValorliquidoTextBox"
        Me.ValorliquidoTextBox.Size = New System.Drawing.Size(155, 23)
        Me.ValorliquidoTextBox.TabIndex = 11
        '
        'ValorfaturadoTextBox
        '
        Me.ValorfaturadoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "valorfaturado", True))
        Me.ValorfaturadoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorfaturadoTextBox.Location = New System.Drawing.Point(161, 73)
        Me.ValorfaturadoTextBox.Name = "ValorfaturadoTextBox"
        Me.ValorfaturadoTextBox.Size = New System.Drawing.Size(117, 17)
        Me.ValorfaturadoTextBox.TabIndex = 13
        '
        'FormaPagamentoTextBox
        '
        Me.FormaPagamentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "formaPagamento", True))
        Me.FormaPagamentoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormaPagamentoTextBox.Location = New System.Drawing.Point(150, 108)
        Me.FormaPagamentoTextBox.Name = "FormaPagamentoTextBox"
        Me.FormaPagamentoTextBox.Size = New System.Drawing.Size(137, 23)
        Me.FormaPagamentoTextBox.TabIndex = 15
        '
        'VencimentoDateTimePicker
        '
        Me.VencimentoDateTimePicker.CausesValidation = False
        Me.VencimentoDateTimePicker.Checked = False
        Me.VencimentoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Tcontas1BindingSource, "vencimento", True))
        Me.VencimentoDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VencimentoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.VencimentoDateTimePicker.Location = New System.Drawing.Point(423, 76)
        Me.VencimentoDateTimePicker.Name = "VencimentoDateTimePicker"
        Me.VencimentoDateTimePicker.ShowCheckBox = True
        Me.VencimentoDateTimePicker.Size = New System.Drawing.Size(155, 23)
        Me.VencimentoDateTimePicker.TabIndex = 17
        '
        'ObservacoesTextBox
        '
        Me.ObservacoesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "observacoes", True))
        Me.ObservacoesTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ObservacoesTextBox.Location = New System.Drawing.Point(423, 106)
        Me.ObservacoesTextBox.Name = "ObservacoesTextBox"
        Me.ObservacoesTextBox.Size = New System.Drawing.Size(155, 23)
        Me.ObservacoesTextBox.TabIndex = 19
        '
        'Forma1TextBox
        '
        Me.Forma1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "forma1", True))
        Me.Forma1TextBox.Enabled = False
        Me.Forma1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forma1TextBox.Location = New System.Drawing.Point(448, 106)
        Me.Forma1TextBox.Name = "Forma1TextBox"
        Me.Forma1TextBox.Size = New System.Drawing.Size(98, 23)
        Me.Forma1TextBox.TabIndex = 21
        '
        'Forma2TextBox
        '
        Me.Forma2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "forma2", True))
        Me.Forma2TextBox.Enabled = False
        Me.Forma2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Forma2TextBox.Location = New System.Drawing.Point(448, 106)
        Me.Forma2TextBox.Name = "Forma2TextBox"
        Me.Forma2TextBox.Size = New System.Drawing.Size(98, 23)
        Me.Forma2TextBox.TabIndex = 23
        '
        'salvar
        '
        Me.salvar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.salvar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.Enabled = False
        Me.salvar.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.salvar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.salvar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.salvar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.salvar.Image = My.Resources.Resources.ok11
        Me.salvar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.salvar.Location = New System.Drawing.Point(296, 357)
        Me.salvar.Name = "salvar"
        Me.salvar.Size = New System.Drawing.Size(186, 37)
        Me.salvar.TabIndex = 24
        Me.salvar.Text = "Confirmar e Salvar Cadastro"
        Me.salvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.salvar.UseVisualStyleBackColor = False
        '
        'cmbComponentes
        '
        Me.cmbComponentes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComponentes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComponentes.FormattingEnabled = True
        Me.cmbComponentes.Location = New System.Drawing.Point(144, 71)
        Me.cmbComponentes.Name = "cmbComponentes"
        Me.cmbComponentes.Size = New System.Drawing.Size(158, 26)
        Me.cmbComponentes.TabIndex = 31
        Me.cmbComponentes.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.ObservacoesTextBox)
        Me.GroupBox1.Controls.Add(Me.ComboFormaPagamento)
        Me.GroupBox1.Controls.Add(Me.SituacaoTextBox)
        Me.GroupBox1.Controls.Add(Me.Forma2TextBox)
        Me.GroupBox1.Controls.Add(Me.cmbComponentes)
        Me.GroupBox1.Controls.Add(Me.Forma1TextBox)
        Me.GroupBox1.Controls.Add(Me.ValorfaturadoTextBox)
        Me.GroupBox1.Controls.Add(ObservacoesLabel)
        Me.GroupBox1.Controls.Add(CodLabel)
        Me.GroupBox1.Controls.Add(Me.VencimentoDateTimePicker)
        Me.GroupBox1.Controls.Add(Me.CodTextBox)
        Me.GroupBox1.Controls.Add(VencimentoLabel)
        Me.GroupBox1.Controls.Add(Me.FormaPagamentoTextBox)
        Me.GroupBox1.Controls.Add(FormaPagamentoLabel)
        Me.GroupBox1.Controls.Add(DescricaoLabel)
        Me.GroupBox1.Controls.Add(Me.DescricaoTextBox)
        Me.GroupBox1.Controls.Add(Me.ValorliquidoTextBox)
        Me.GroupBox1.Controls.Add(Me.ClassificacaoTextBox)
        Me.GroupBox1.Controls.Add(ValorliquidoLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Franklin Gothic Medium Cond", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(180, 131)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(611, 178)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Adicionar Contas A Pagar"
        Me.GroupBox1.Visible = False
        '
        'ComboFormaPagamento
        '
        Me.ComboFormaPagamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboFormaPagamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFormaPagamento.FormattingEnabled = True
        Me.ComboFormaPagamento.Items.AddRange(New Object() {"Dinheiro", "Cartão (Débito)", "Cartão (Crédito)", "Outros"})
        Me.ComboFormaPagamento.Location = New System.Drawing.Point(144, 105)
        Me.ComboFormaPagamento.Name = "ComboFormaPagamento"
        Me.ComboFormaPagamento.Size = New System.Drawing.Size(158, 26)
        Me.ComboFormaPagamento.TabIndex = 33
        Me.ComboFormaPagamento.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.Tcontas1BindingNavigator)
        Me.Panel1.Location = New System.Drawing.Point(111, 31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 51)
        Me.Panel1.TabIndex = 33
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox1.Location = New System.Drawing.Point(209, 44)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(61, 20)
        Me.TextBox1.TabIndex = 35
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox2.Location = New System.Drawing.Point(180, 46)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(61, 20)
        Me.TextBox2.TabIndex = 36
        '
        'FillByAbertaAtualToolStrip
        '
        Me.FillByAbertaAtualToolStrip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FillByAbertaAtualToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByAbertaAtualToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Forma2ToolStripLabel, Me.Forma2ToolStripTextBox, Me.Forma1ToolStripLabel, Me.Forma1ToolStripTextBox, Me.FillByAbertaAtualToolStripButton})
        Me.FillByAbertaAtualToolStrip.Location = New System.Drawing.Point(261, 160)
        Me.FillByAbertaAtualToolStrip.Name = "FillByAbertaAtualToolStrip"
        Me.FillByAbertaAtualToolStrip.Size = New System.Drawing.Size(414, 25)
        Me.FillByAbertaAtualToolStrip.TabIndex = 37
        Me.FillByAbertaAtualToolStrip.Text = "FillByAbertaAtualToolStrip"
        '
        'Forma2ToolStripLabel
        '
        Me.Forma2ToolStripLabel.Name = "Forma2ToolStripLabel"
        Me.Forma2ToolStripLabel.Size = New System.Drawing.Size(48, 22)
        Me.Forma2ToolStripLabel.Text = "forma2:"
        '
        'Forma2ToolStripTextBox
        '
        Me.Forma2ToolStripTextBox.Name = "Forma2ToolStripTextBox"
        Me.Forma2ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'Forma1ToolStripLabel
        '
        Me.Forma1ToolStripLabel.Name = "Forma1ToolStripLabel"
        Me.Forma1ToolStripLabel.Size = New System.Drawing.Size(48, 22)
        Me.Forma1ToolStripLabel.Text = "forma1:"
        '
        'Forma1ToolStripTextBox
        '
        Me.Forma1ToolStripTextBox.Name = "Forma1ToolStripTextBox"
        Me.Forma1ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByAbertaAtualToolStripButton
        '
        Me.FillByAbertaAtualToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByAbertaAtualToolStripButton.Name = "FillByAbertaAtualToolStripButton"
        Me.FillByAbertaAtualToolStripButton.Size = New System.Drawing.Size(102, 22)
        Me.FillByAbertaAtualToolStripButton.Text = "FillByAbertaAtual"
        '
        'Tcontas1TableAdapter
        '
        Me.Tcontas1TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tcontas1TableAdapter = Me.Tcontas1TableAdapter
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
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox3.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(180, 543)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(207, 24)
        Me.TextBox3.TabIndex = 47
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox4.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Red
        Me.TextBox4.Location = New System.Drawing.Point(631, 543)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(210, 24)
        Me.TextBox4.TabIndex = 47
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label9.Location = New System.Drawing.Point(636, 526)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 15)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Total das Contas em Aberto (Mês Atual)"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label7.Location = New System.Drawing.Point(189, 526)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(187, 15)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Total das Contas a Pagar (Mês Atual)"
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox5.Font = New System.Drawing.Font("Franklin Gothic Demi Cond", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Location = New System.Drawing.Point(405, 543)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(207, 24)
        Me.TextBox5.TabIndex = 49
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Franklin Gothic Demi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label2.Location = New System.Drawing.Point(416, 525)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 15)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Total das Contas Pagas (Mês Atual)"
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button2.Image = My.Resources.Resources.ok11
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(296, 357)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(186, 37)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "Salvar Cadastro"
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.Image = My.Resources.Resources.error1
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(492, 357)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 37)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "Fechar Janela"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'datinha
        '
        Me.datinha.Location = New System.Drawing.Point(228, 216)
        Me.datinha.Name = "datinha"
        Me.datinha.Size = New System.Drawing.Size(75, 20)
        Me.datinha.TabIndex = 51
        '
        'fcontasPg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1004, 578)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.salvar)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Tcontas1DataGridView)
        Me.Controls.Add(Me.FillByAbertaAtualToolStrip)
        Me.Controls.Add(Me.datinha)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1020, 617)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1020, 617)
        Me.Name = "fcontasPg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                                                                                                            Sistema de Gerenciamento - Gerenciar Contas a Pagar"
        CType(Me.Tcontas1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tcontas1BindingNavigator.ResumeLayout(False)
        Me.Tcontas1BindingNavigator.PerformLayout()
        CType(Me.Tcontas1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tcontas1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FillByAbertaAtualToolStrip.ResumeLayout(False)
        Me.FillByAbertaAtualToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents Tcontas1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tcontas1TableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontas1TableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tcontas1BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tcontas1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SituacaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescricaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassificacaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorliquidoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorfaturadoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormaPagamentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VencimentoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ObservacoesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Forma1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Forma2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents salvar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cmbComponentes As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboFormaPagamento As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FillByAbertaAtualToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Forma2ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Forma2ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Forma1ToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Forma1ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByAbertaAtualToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents datinha As System.Windows.Forms.TextBox
End Class
