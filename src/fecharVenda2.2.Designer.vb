Partial Class fecharVenda2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BandeiraLabel As System.Windows.Forms.Label
        Dim IdcancelaLabel As System.Windows.Forms.Label
        Dim IdcancelaLabel1 As System.Windows.Forms.Label
        Dim IdcancelaLabel2 As System.Windows.Forms.Label
        Dim IdcancelaLabel3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fecharVenda2))
        Me.TvendasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TvendasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.Tvendas2DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tvendas2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdvendaTextBox = New System.Windows.Forms.TextBox()
        Me.ValorTextBox = New System.Windows.Forms.TextBox()
        Me.StatusTextBox = New System.Windows.Forms.TextBox()
        Me.NcaixaTextBox = New System.Windows.Forms.TextBox()
        Me.OperadorTextBox = New System.Windows.Forms.TextBox()
        Me.FormapagamentoTextBox = New System.Windows.Forms.TextBox()
        Me.ParcelasTextBox = New System.Windows.Forms.TextBox()
        Me.PrevisaorecebimentoTextBox = New System.Windows.Forms.TextBox()
        Me.IdvendaTextBox1 = New System.Windows.Forms.TextBox()
        Me.ValorTextBox1 = New System.Windows.Forms.TextBox()
        Me.StatusTextBox1 = New System.Windows.Forms.TextBox()
        Me.NcaixaTextBox1 = New System.Windows.Forms.TextBox()
        Me.OperadorTextBox1 = New System.Windows.Forms.TextBox()
        Me.FormapagamentoTextBox1 = New System.Windows.Forms.TextBox()
        Me.ParcelasTextBox1 = New System.Windows.Forms.TextBox()
        Me.PrevisaorecebimentoTextBox1 = New System.Windows.Forms.TextBox()
        Me.IdvendaParcelaTextBox = New System.Windows.Forms.TextBox()
        Me.txtformapagamento = New System.Windows.Forms.TextBox()
        Me.txtncaixa = New System.Windows.Forms.TextBox()
        Me.txtvalor1 = New System.Windows.Forms.TextBox()
        Me.txtoperador = New System.Windows.Forms.TextBox()
        Me.txtvalor = New System.Windows.Forms.TextBox()
        Me.txtrecebido = New System.Windows.Forms.TextBox()
        Me.DataDateTimePicker1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataDateTimePicker = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.volte = New System.Windows.Forms.Label()
        Me.idcaixa = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TcontasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.idcancela = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TcontasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DescricaoTextBox = New System.Windows.Forms.TextBox()
        Me.ClassificacaoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorliquidoTextBox = New System.Windows.Forms.TextBox()
        Me.FormaTextBox = New System.Windows.Forms.TextBox()
        Me.ObservacoesTextBox = New System.Windows.Forms.TextBox()
        Me.CodTextBox = New System.Windows.Forms.TextBox()
        Me.SituacaoTextBox = New System.Windows.Forms.TextBox()
        Me.ValorfaturadoTextBox = New System.Windows.Forms.TextBox()
        Me.FormaPagamentoTextBox2 = New System.Windows.Forms.TextBox()
        Me.Forma2TextBox = New System.Windows.Forms.TextBox()
        Me.MêsTextBox = New System.Windows.Forms.TextBox()
        Me.VencimentoTextBox = New System.Windows.Forms.TextBox()
        Me.Tcontas1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.IdcancelaTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.gravaid = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.IdcancelaTextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PrintDocument11 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument22 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument33 = New System.Drawing.Printing.PrintDocument()
        Me.recebtotal = New System.Windows.Forms.TextBox()
        Me.recebPago = New System.Windows.Forms.TextBox()
        Me.BandeiraTextBox = New System.Windows.Forms.TextBox()
        Me.TrecebermercadoriasDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrecebermercadoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendaId = New System.Windows.Forms.Label()
        Me.vQuantVenda = New System.Windows.Forms.TextBox()
        Me.vEstoquea = New System.Windows.Forms.TextBox()
        Me.ids1a = New System.Windows.Forms.TextBox()
        Me.VencimentoTextBox1 = New System.Windows.Forms.TextBox()
        Me.ncaixa = New System.Windows.Forms.Label()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument5 = New System.Drawing.Printing.PrintDocument()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txttroco = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Panel6 = New System.Windows.Forms.DataGridView()
        Me.lbltroco = New System.Windows.Forms.Label()
        Me.vldesconto = New System.Windows.Forms.TextBox()
        Me.TvendasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tvendasTableAdapter()
        Me.TableAdapterManager = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager()
        Me.TcontasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontasTableAdapter()
        Me.Tvendas2TableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tvendas2TableAdapter()
        Me.UsuariosTableAdapter1 = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter()
        Me.Tcontas1TableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontas1TableAdapter()
        Me.SistemaDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SistemaDataSetBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrecebermercadoriasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter()
        Me.IdcancelaTextBox1 = New System.Windows.Forms.TextBox()
        Me.IdcancelaTextBox2 = New System.Windows.Forms.TextBox()
        Me.PrintDocument1S = New System.Drawing.Printing.PrintDocument()
        BandeiraLabel = New System.Windows.Forms.Label()
        IdcancelaLabel = New System.Windows.Forms.Label()
        IdcancelaLabel1 = New System.Windows.Forms.Label()
        IdcancelaLabel2 = New System.Windows.Forms.Label()
        IdcancelaLabel3 = New System.Windows.Forms.Label()
        CType(Me.TvendasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvendasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tvendas2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tvendas2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TcontasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TcontasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tcontas1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Panel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SistemaDataSetBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BandeiraLabel
        '
        BandeiraLabel.AutoSize = True
        BandeiraLabel.Location = New System.Drawing.Point(26, 79)
        BandeiraLabel.Name = "BandeiraLabel"
        BandeiraLabel.Size = New System.Drawing.Size(51, 13)
        BandeiraLabel.TabIndex = 0
        BandeiraLabel.Text = "bandeira:"
        '
        'IdcancelaLabel
        '
        IdcancelaLabel.AutoSize = True
        IdcancelaLabel.Location = New System.Drawing.Point(338, 41)
        IdcancelaLabel.Name = "IdcancelaLabel"
        IdcancelaLabel.Size = New System.Drawing.Size(56, 13)
        IdcancelaLabel.TabIndex = 162
        IdcancelaLabel.Text = "idcancela:"
        '
        'IdcancelaLabel1
        '
        IdcancelaLabel1.AutoSize = True
        IdcancelaLabel1.Location = New System.Drawing.Point(289, 64)
        IdcancelaLabel1.Name = "IdcancelaLabel1"
        IdcancelaLabel1.Size = New System.Drawing.Size(56, 13)
        IdcancelaLabel1.TabIndex = 162
        IdcancelaLabel1.Text = "idcancela:"
        '
        'IdcancelaLabel2
        '
        IdcancelaLabel2.AutoSize = True
        IdcancelaLabel2.Location = New System.Drawing.Point(289, 81)
        IdcancelaLabel2.Name = "IdcancelaLabel2"
        IdcancelaLabel2.Size = New System.Drawing.Size(56, 13)
        IdcancelaLabel2.TabIndex = 162
        IdcancelaLabel2.Text = "idcancela:"
        '
        'IdcancelaLabel3
        '
        IdcancelaLabel3.AutoSize = True
        IdcancelaLabel3.Location = New System.Drawing.Point(59, 53)
        IdcancelaLabel3.Name = "IdcancelaLabel3"
        IdcancelaLabel3.Size = New System.Drawing.Size(56, 13)
        IdcancelaLabel3.TabIndex = 198
        IdcancelaLabel3.Text = "idcancela:"
        '
        'TvendasDataGridView
        '
        Me.TvendasDataGridView.AllowUserToAddRows = False
        Me.TvendasDataGridView.AllowUserToDeleteRows = False
        Me.TvendasDataGridView.AutoGenerateColumns = False
        Me.TvendasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TvendasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn2})
        Me.TvendasDataGridView.DataSource = Me.TvendasBindingSource
        Me.TvendasDataGridView.Location = New System.Drawing.Point(358, -66)
        Me.TvendasDataGridView.Name = "TvendasDataGridView"
        Me.TvendasDataGridView.ReadOnly = True
        Me.TvendasDataGridView.Size = New System.Drawing.Size(57, 31)
        Me.TvendasDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idvenda"
        Me.DataGridViewTextBoxColumn1.HeaderText = "idvenda"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "data"
        Me.DataGridViewTextBoxColumn3.HeaderText = "data"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "valor"
        Me.DataGridViewTextBoxColumn4.HeaderText = "valor"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn5.HeaderText = "status"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ncaixa"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ncaixa"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "operador"
        Me.DataGridViewTextBoxColumn7.HeaderText = "operador"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "formapagamento"
        Me.DataGridViewTextBoxColumn8.HeaderText = "formapagamento"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "parcelas"
        Me.DataGridViewTextBoxColumn9.HeaderText = "parcelas"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "previsaorecebimento"
        Me.DataGridViewTextBoxColumn49.HeaderText = "previsaorecebimento"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "idcancela"
        Me.DataGridViewTextBoxColumn2.HeaderText = "idcancela"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TvendasBindingSource
        '
        Me.TvendasBindingSource.DataMember = "tvendas"
        Me.TvendasBindingSource.DataSource = Me.SistemaDataSet
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tvendas2DataGridView
        '
        Me.Tvendas2DataGridView.AllowUserToAddRows = False
        Me.Tvendas2DataGridView.AutoGenerateColumns = False
        Me.Tvendas2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tvendas2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn48})
        Me.Tvendas2DataGridView.DataSource = Me.Tvendas2BindingSource
        Me.Tvendas2DataGridView.Location = New System.Drawing.Point(160, 14)
        Me.Tvendas2DataGridView.Name = "Tvendas2DataGridView"
        Me.Tvendas2DataGridView.Size = New System.Drawing.Size(57, 39)
        Me.Tvendas2DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "idvenda"
        Me.DataGridViewTextBoxColumn10.HeaderText = "idvenda"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "data"
        Me.DataGridViewTextBoxColumn11.HeaderText = "data"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "valor"
        Me.DataGridViewTextBoxColumn12.HeaderText = "valor"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn13.HeaderText = "status"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "ncaixa"
        Me.DataGridViewTextBoxColumn14.HeaderText = "ncaixa"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "operador"
        Me.DataGridViewTextBoxColumn15.HeaderText = "operador"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "formapagamento"
        Me.DataGridViewTextBoxColumn16.HeaderText = "formapagamento"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "parcelas"
        Me.DataGridViewTextBoxColumn17.HeaderText = "parcelas"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "previsaorecebimento"
        Me.DataGridViewTextBoxColumn18.HeaderText = "previsaorecebimento"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "idvendaParcela"
        Me.DataGridViewTextBoxColumn19.HeaderText = "idvendaParcela"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "idcancela"
        Me.DataGridViewTextBoxColumn48.HeaderText = "idcancela"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'Tvendas2BindingSource
        '
        Me.Tvendas2BindingSource.DataMember = "tvendas2"
        Me.Tvendas2BindingSource.DataSource = Me.SistemaDataSet
        '
        'IdvendaTextBox
        '
        Me.IdvendaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "idvenda", True))
        Me.IdvendaTextBox.Location = New System.Drawing.Point(308, 19)
        Me.IdvendaTextBox.Name = "IdvendaTextBox"
        Me.IdvendaTextBox.Size = New System.Drawing.Size(35, 20)
        Me.IdvendaTextBox.TabIndex = 5
        '
        'ValorTextBox
        '
        Me.ValorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "valor", True))
        Me.ValorTextBox.Location = New System.Drawing.Point(308, 55)
        Me.ValorTextBox.Name = "ValorTextBox"
        Me.ValorTextBox.Size = New System.Drawing.Size(35, 20)
        Me.ValorTextBox.TabIndex = 9
        '
        'StatusTextBox
        '
        Me.StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "status", True))
        Me.StatusTextBox.Location = New System.Drawing.Point(346, 19)
        Me.StatusTextBox.Name = "StatusTextBox"
        Me.StatusTextBox.Size = New System.Drawing.Size(35, 20)
        Me.StatusTextBox.TabIndex = 11
        '
        'NcaixaTextBox
        '
        Me.NcaixaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "ncaixa", True))
        Me.NcaixaTextBox.Location = New System.Drawing.Point(346, 45)
        Me.NcaixaTextBox.Name = "NcaixaTextBox"
        Me.NcaixaTextBox.Size = New System.Drawing.Size(35, 20)
        Me.NcaixaTextBox.TabIndex = 13
        '
        'OperadorTextBox
        '
        Me.OperadorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "operador", True))
        Me.OperadorTextBox.Location = New System.Drawing.Point(346, 55)
        Me.OperadorTextBox.Name = "OperadorTextBox"
        Me.OperadorTextBox.Size = New System.Drawing.Size(35, 20)
        Me.OperadorTextBox.TabIndex = 15
        '
        'FormapagamentoTextBox
        '
        Me.FormapagamentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "formapagamento", True))
        Me.FormapagamentoTextBox.Location = New System.Drawing.Point(388, 20)
        Me.FormapagamentoTextBox.Name = "FormapagamentoTextBox"
        Me.FormapagamentoTextBox.Size = New System.Drawing.Size(35, 20)
        Me.FormapagamentoTextBox.TabIndex = 17
        '
        'ParcelasTextBox
        '
        Me.ParcelasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "parcelas", True))
        Me.ParcelasTextBox.Location = New System.Drawing.Point(388, 46)
        Me.ParcelasTextBox.Name = "ParcelasTextBox"
        Me.ParcelasTextBox.Size = New System.Drawing.Size(35, 20)
        Me.ParcelasTextBox.TabIndex = 19
        '
        'PrevisaorecebimentoTextBox
        '
        Me.PrevisaorecebimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "previsaorecebimento", True))
        Me.PrevisaorecebimentoTextBox.Location = New System.Drawing.Point(388, 56)
        Me.PrevisaorecebimentoTextBox.Name = "PrevisaorecebimentoTextBox"
        Me.PrevisaorecebimentoTextBox.Size = New System.Drawing.Size(35, 20)
        Me.PrevisaorecebimentoTextBox.TabIndex = 21
        '
        'IdvendaTextBox1
        '
        Me.IdvendaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "idvenda", True))
        Me.IdvendaTextBox1.Location = New System.Drawing.Point(430, 20)
        Me.IdvendaTextBox1.Name = "IdvendaTextBox1"
        Me.IdvendaTextBox1.Size = New System.Drawing.Size(32, 20)
        Me.IdvendaTextBox1.TabIndex = 23
        '
        'ValorTextBox1
        '
        Me.ValorTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "valor", True))
        Me.ValorTextBox1.Location = New System.Drawing.Point(430, 56)
        Me.ValorTextBox1.Name = "ValorTextBox1"
        Me.ValorTextBox1.Size = New System.Drawing.Size(32, 20)
        Me.ValorTextBox1.TabIndex = 27
        '
        'StatusTextBox1
        '
        Me.StatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "status", True))
        Me.StatusTextBox1.Location = New System.Drawing.Point(468, 20)
        Me.StatusTextBox1.Name = "StatusTextBox1"
        Me.StatusTextBox1.Size = New System.Drawing.Size(32, 20)
        Me.StatusTextBox1.TabIndex = 29
        '
        'NcaixaTextBox1
        '
        Me.NcaixaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "ncaixa", True))
        Me.NcaixaTextBox1.Location = New System.Drawing.Point(468, 46)
        Me.NcaixaTextBox1.Name = "NcaixaTextBox1"
        Me.NcaixaTextBox1.Size = New System.Drawing.Size(32, 20)
        Me.NcaixaTextBox1.TabIndex = 31
        '
        'OperadorTextBox1
        '
        Me.OperadorTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "operador", True))
        Me.OperadorTextBox1.Location = New System.Drawing.Point(468, 56)
        Me.OperadorTextBox1.Name = "OperadorTextBox1"
        Me.OperadorTextBox1.Size = New System.Drawing.Size(32, 20)
        Me.OperadorTextBox1.TabIndex = 33
        '
        'FormapagamentoTextBox1
        '
        Me.FormapagamentoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "formapagamento", True))
        Me.FormapagamentoTextBox1.Location = New System.Drawing.Point(506, 20)
        Me.FormapagamentoTextBox1.Name = "FormapagamentoTextBox1"
        Me.FormapagamentoTextBox1.Size = New System.Drawing.Size(32, 20)
        Me.FormapagamentoTextBox1.TabIndex = 35
        '
        'ParcelasTextBox1
        '
        Me.ParcelasTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "parcelas", True))
        Me.ParcelasTextBox1.Location = New System.Drawing.Point(506, 46)
        Me.ParcelasTextBox1.Name = "ParcelasTextBox1"
        Me.ParcelasTextBox1.Size = New System.Drawing.Size(32, 20)
        Me.ParcelasTextBox1.TabIndex = 37
        '
        'PrevisaorecebimentoTextBox1
        '
        Me.PrevisaorecebimentoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "previsaorecebimento", True))
        Me.PrevisaorecebimentoTextBox1.Location = New System.Drawing.Point(506, 56)
        Me.PrevisaorecebimentoTextBox1.Name = "PrevisaorecebimentoTextBox1"
        Me.PrevisaorecebimentoTextBox1.Size = New System.Drawing.Size(32, 20)
        Me.PrevisaorecebimentoTextBox1.TabIndex = 39
        '
        'IdvendaParcelaTextBox
        '
        Me.IdvendaParcelaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "idvendaParcela", True))
        Me.IdvendaParcelaTextBox.Location = New System.Drawing.Point(544, 20)
        Me.IdvendaParcelaTextBox.Name = "IdvendaParcelaTextBox"
        Me.IdvendaParcelaTextBox.Size = New System.Drawing.Size(32, 20)
        Me.IdvendaParcelaTextBox.TabIndex = 41
        '
        'txtformapagamento
        '
        Me.txtformapagamento.Location = New System.Drawing.Point(37, 77)
        Me.txtformapagamento.Name = "txtformapagamento"
        Me.txtformapagamento.Size = New System.Drawing.Size(65, 20)
        Me.txtformapagamento.TabIndex = 106
        '
        'txtncaixa
        '
        Me.txtncaixa.Location = New System.Drawing.Point(131, 45)
        Me.txtncaixa.Name = "txtncaixa"
        Me.txtncaixa.Size = New System.Drawing.Size(29, 20)
        Me.txtncaixa.TabIndex = 107
        Me.txtncaixa.TabStop = False
        '
        'txtvalor1
        '
        Me.txtvalor1.Location = New System.Drawing.Point(125, 19)
        Me.txtvalor1.Name = "txtvalor1"
        Me.txtvalor1.Size = New System.Drawing.Size(61, 20)
        Me.txtvalor1.TabIndex = 108
        '
        'txtoperador
        '
        Me.txtoperador.Location = New System.Drawing.Point(123, 71)
        Me.txtoperador.Name = "txtoperador"
        Me.txtoperador.Size = New System.Drawing.Size(63, 20)
        Me.txtoperador.TabIndex = 109
        '
        'txtvalor
        '
        Me.txtvalor.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtvalor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtvalor.Font = New System.Drawing.Font("Franklin Gothic Demi", 35.0!)
        Me.txtvalor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.txtvalor.Location = New System.Drawing.Point(466, 206)
        Me.txtvalor.Name = "txtvalor"
        Me.txtvalor.ReadOnly = True
        Me.txtvalor.Size = New System.Drawing.Size(256, 53)
        Me.txtvalor.TabIndex = 111
        Me.txtvalor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtrecebido
        '
        Me.txtrecebido.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txtrecebido.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtrecebido.Font = New System.Drawing.Font("Franklin Gothic Demi", 35.0!)
        Me.txtrecebido.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.txtrecebido.Location = New System.Drawing.Point(467, 265)
        Me.txtrecebido.Name = "txtrecebido"
        Me.txtrecebido.Size = New System.Drawing.Size(256, 53)
        Me.txtrecebido.TabIndex = 111
        Me.txtrecebido.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataDateTimePicker1
        '
        Me.DataDateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "data", True))
        Me.DataDateTimePicker1.Location = New System.Drawing.Point(430, 46)
        Me.DataDateTimePicker1.Name = "DataDateTimePicker1"
        Me.DataDateTimePicker1.Size = New System.Drawing.Size(32, 20)
        Me.DataDateTimePicker1.TabIndex = 112
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(82, 352)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(699, 67)
        Me.GroupBox1.TabIndex = 113
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Formas de Pagamento "
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(557, 19)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 35)
        Me.Button1.TabIndex = 105
        Me.Button1.Text = "F5 = Composto"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(422, 19)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(126, 35)
        Me.Button4.TabIndex = 104
        Me.Button4.Text = "F4 = Ticket (Outros)"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(17, 19)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(126, 35)
        Me.Button3.TabIndex = 104
        Me.Button3.Text = "F1 = Dinheiro"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(287, 19)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(126, 35)
        Me.Button2.TabIndex = 104
        Me.Button2.Text = "F3 = Cartão (Débito)"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(152, 19)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(126, 35)
        Me.Button5.TabIndex = 104
        Me.Button5.Text = "F2 = Cartão (Crédito)"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'DataDateTimePicker
        '
        Me.DataDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "data", True))
        Me.DataDateTimePicker.Location = New System.Drawing.Point(308, 46)
        Me.DataDateTimePicker.Name = "DataDateTimePicker"
        Me.DataDateTimePicker.Size = New System.Drawing.Size(35, 20)
        Me.DataDateTimePicker.TabIndex = 114
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Franklin Gothic Demi", 33.0!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(135, 266)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(325, 51)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "Total Recebido:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Franklin Gothic Demi", 33.0!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(170, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(290, 51)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "Total a Pagar:"
        '
        'volte
        '
        Me.volte.AutoSize = True
        Me.volte.BackColor = System.Drawing.Color.MidnightBlue
        Me.volte.Font = New System.Drawing.Font("Franklin Gothic Demi", 25.0!, System.Drawing.FontStyle.Italic)
        Me.volte.ForeColor = System.Drawing.Color.SeaShell
        Me.volte.Location = New System.Drawing.Point(85, 15)
        Me.volte.Name = "volte"
        Me.volte.Size = New System.Drawing.Size(627, 39)
        Me.volte.TabIndex = 119
        Me.volte.Text = "Volte Sempre! Obrigado pela preferência."
        '
        'idcaixa
        '
        Me.idcaixa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.idcaixa.AutoSize = True
        Me.idcaixa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.idcaixa.Font = New System.Drawing.Font("Franklin Gothic Demi", 50.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idcaixa.ForeColor = System.Drawing.Color.White
        Me.idcaixa.Location = New System.Drawing.Point(435, 12)
        Me.idcaixa.Name = "idcaixa"
        Me.idcaixa.Size = New System.Drawing.Size(374, 85)
        Me.idcaixa.TabIndex = 120
        Me.idcaixa.Text = "Pagamento"
        Me.idcaixa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Cupom de Venda"
        '
        'PrintDocument2
        '
        Me.PrintDocument2.DocumentName = "Cupom de Venda"
        '
        'PrintDocument3
        '
        Me.PrintDocument3.DocumentName = "Cupom Fiscal"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(58, 73)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(61, 20)
        Me.TextBox2.TabIndex = 121
        '
        'TcontasDataGridView
        '
        Me.TcontasDataGridView.AllowUserToAddRows = False
        Me.TcontasDataGridView.AutoGenerateColumns = False
        Me.TcontasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TcontasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.idcancela})
        Me.TcontasDataGridView.DataSource = Me.TcontasBindingSource
        Me.TcontasDataGridView.Location = New System.Drawing.Point(18, 22)
        Me.TcontasDataGridView.Name = "TcontasDataGridView"
        Me.TcontasDataGridView.Size = New System.Drawing.Size(65, 29)
        Me.TcontasDataGridView.TabIndex = 121
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "descricao"
        Me.DataGridViewTextBoxColumn20.HeaderText = "descricao"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "classificacao"
        Me.DataGridViewTextBoxColumn21.HeaderText = "classificacao"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "valorliquido"
        Me.DataGridViewTextBoxColumn22.HeaderText = "valorliquido"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "forma"
        Me.DataGridViewTextBoxColumn23.HeaderText = "forma"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "vencimento"
        Me.DataGridViewTextBoxColumn24.HeaderText = "vencimento"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "observacoes"
        Me.DataGridViewTextBoxColumn25.HeaderText = "observacoes"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "cod"
        Me.DataGridViewTextBoxColumn26.HeaderText = "cod"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "situacao"
        Me.DataGridViewTextBoxColumn27.HeaderText = "situacao"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "valorfaturado"
        Me.DataGridViewTextBoxColumn28.HeaderText = "valorfaturado"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "formaPagamento"
        Me.DataGridViewTextBoxColumn29.HeaderText = "formaPagamento"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "forma2"
        Me.DataGridViewTextBoxColumn30.HeaderText = "forma2"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Mês"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Mês"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "bandeira"
        Me.DataGridViewTextBoxColumn32.HeaderText = "bandeira"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'idcancela
        '
        Me.idcancela.DataPropertyName = "idcancela"
        Me.idcancela.HeaderText = "idcancela"
        Me.idcancela.Name = "idcancela"
        '
        'TcontasBindingSource
        '
        Me.TcontasBindingSource.DataMember = "tcontas"
        Me.TcontasBindingSource.DataSource = Me.SistemaDataSet
        '
        'DescricaoTextBox
        '
        Me.DescricaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "descricao", True))
        Me.DescricaoTextBox.Location = New System.Drawing.Point(584, 20)
        Me.DescricaoTextBox.Name = "DescricaoTextBox"
        Me.DescricaoTextBox.Size = New System.Drawing.Size(37, 20)
        Me.DescricaoTextBox.TabIndex = 122
        '
        'ClassificacaoTextBox
        '
        Me.ClassificacaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "classificacao", True))
        Me.ClassificacaoTextBox.Location = New System.Drawing.Point(584, 46)
        Me.ClassificacaoTextBox.Name = "ClassificacaoTextBox"
        Me.ClassificacaoTextBox.Size = New System.Drawing.Size(37, 20)
        Me.ClassificacaoTextBox.TabIndex = 124
        '
        'ValorliquidoTextBox
        '
        Me.ValorliquidoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "valorliquido", True))
        Me.ValorliquidoTextBox.Location = New System.Drawing.Point(584, 56)
        Me.ValorliquidoTextBox.Name = "ValorliquidoTextBox"
        Me.ValorliquidoTextBox.Size = New System.Drawing.Size(37, 20)
        Me.ValorliquidoTextBox.TabIndex = 126
        '
        'FormaTextBox
        '
        Me.FormaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "forma", True))
        Me.FormaTextBox.Location = New System.Drawing.Point(627, 20)
        Me.FormaTextBox.Name = "FormaTextBox"
        Me.FormaTextBox.Size = New System.Drawing.Size(37, 20)
        Me.FormaTextBox.TabIndex = 128
        '
        'ObservacoesTextBox
        '
        Me.ObservacoesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "observacoes", True))
        Me.ObservacoesTextBox.Location = New System.Drawing.Point(627, 56)
        Me.ObservacoesTextBox.Name = "ObservacoesTextBox"
        Me.ObservacoesTextBox.Size = New System.Drawing.Size(37, 20)
        Me.ObservacoesTextBox.TabIndex = 132
        '
        'CodTextBox
        '
        Me.CodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "cod", True))
        Me.CodTextBox.Location = New System.Drawing.Point(670, 19)
        Me.CodTextBox.Name = "CodTextBox"
        Me.CodTextBox.Size = New System.Drawing.Size(37, 20)
        Me.CodTextBox.TabIndex = 134
        '
        'SituacaoTextBox
        '
        Me.SituacaoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "situacao", True))
        Me.SituacaoTextBox.Location = New System.Drawing.Point(670, 45)
        Me.SituacaoTextBox.Name = "SituacaoTextBox"
        Me.SituacaoTextBox.Size = New System.Drawing.Size(37, 20)
        Me.SituacaoTextBox.TabIndex = 136
        '
        'ValorfaturadoTextBox
        '
        Me.ValorfaturadoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "valorfaturado", True))
        Me.ValorfaturadoTextBox.Location = New System.Drawing.Point(670, 55)
        Me.ValorfaturadoTextBox.Name = "ValorfaturadoTextBox"
        Me.ValorfaturadoTextBox.Size = New System.Drawing.Size(37, 20)
        Me.ValorfaturadoTextBox.TabIndex = 138
        '
        'FormaPagamentoTextBox2
        '
        Me.FormaPagamentoTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "formaPagamento", True))
        Me.FormaPagamentoTextBox2.Location = New System.Drawing.Point(713, 20)
        Me.FormaPagamentoTextBox2.Name = "FormaPagamentoTextBox2"
        Me.FormaPagamentoTextBox2.Size = New System.Drawing.Size(37, 20)
        Me.FormaPagamentoTextBox2.TabIndex = 140
        '
        'Forma2TextBox
        '
        Me.Forma2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "forma2", True))
        Me.Forma2TextBox.Location = New System.Drawing.Point(713, 46)
        Me.Forma2TextBox.Name = "Forma2TextBox"
        Me.Forma2TextBox.Size = New System.Drawing.Size(37, 20)
        Me.Forma2TextBox.TabIndex = 142
        '
        'MêsTextBox
        '
        Me.MêsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "Mês", True))
        Me.MêsTextBox.Location = New System.Drawing.Point(713, 56)
        Me.MêsTextBox.Name = "MêsTextBox"
        Me.MêsTextBox.Size = New System.Drawing.Size(37, 20)
        Me.MêsTextBox.TabIndex = 144
        '
        'VencimentoTextBox
        '
        Me.VencimentoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tcontas1BindingSource, "vencimento", True))
        Me.VencimentoTextBox.Location = New System.Drawing.Point(627, 47)
        Me.VencimentoTextBox.Name = "VencimentoTextBox"
        Me.VencimentoTextBox.Size = New System.Drawing.Size(37, 20)
        Me.VencimentoTextBox.TabIndex = 145
        '
        'Tcontas1BindingSource
        '
        Me.Tcontas1BindingSource.DataMember = "tcontas1"
        Me.Tcontas1BindingSource.DataSource = Me.SistemaDataSet
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -30
        Me.LineShape1.X2 = 876
        Me.LineShape1.Y1 = 110
        Me.LineShape1.Y2 = 111
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(850, 555)
        Me.ShapeContainer1.TabIndex = 147
        Me.ShapeContainer1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.volte)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.IdcancelaTextBox)
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(107, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(727, 75)
        Me.Panel1.TabIndex = 148
        Me.Panel1.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Font = New System.Drawing.Font("Franklin Gothic Demi", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Location = New System.Drawing.Point(42, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 23)
        Me.Label5.TabIndex = 102
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IdcancelaTextBox
        '
        Me.IdcancelaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "idcancela", True))
        Me.IdcancelaTextBox.Location = New System.Drawing.Point(228, -94)
        Me.IdcancelaTextBox.Name = "IdcancelaTextBox"
        Me.IdcancelaTextBox.Size = New System.Drawing.Size(81, 20)
        Me.IdcancelaTextBox.TabIndex = 163
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(28, 21)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(191, 55)
        Me.DataGridView1.TabIndex = 156
        '
        'gravaid
        '
        Me.gravaid.Location = New System.Drawing.Point(6, 34)
        Me.gravaid.Name = "gravaid"
        Me.gravaid.Size = New System.Drawing.Size(39, 20)
        Me.gravaid.TabIndex = 198
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Panel2.Controls.Add(IdcancelaLabel3)
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Controls.Add(Me.gravaid)
        Me.Panel2.Controls.Add(Me.idcaixa)
        Me.Panel2.Controls.Add(Me.IdcancelaTextBox3)
        Me.Panel2.Location = New System.Drawing.Point(18, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(824, 112)
        Me.Panel2.TabIndex = 149
        '
        'IdcancelaTextBox3
        '
        Me.IdcancelaTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TvendasBindingSource, "idcancela", True))
        Me.IdcancelaTextBox3.Location = New System.Drawing.Point(119, 48)
        Me.IdcancelaTextBox3.Name = "IdcancelaTextBox3"
        Me.IdcancelaTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.IdcancelaTextBox3.TabIndex = 199
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.TvendasDataGridView)
        Me.Panel3.Location = New System.Drawing.Point(8, 128)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(832, 76)
        Me.Panel3.TabIndex = 150
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(58, 18)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(61, 20)
        Me.TextBox1.TabIndex = 151
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.Location = New System.Drawing.Point(123, 59)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(46, 39)
        Me.ListView1.TabIndex = 153
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Id"
        Me.ColumnHeader1.Width = 22
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Código"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Descrição"
        Me.ColumnHeader3.Width = 123
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Vl Unit"
        Me.ColumnHeader4.Width = 46
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Quant."
        Me.ColumnHeader5.Width = 44
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Total Item"
        Me.ColumnHeader6.Width = 65
        '
        'PrintDocument11
        '
        Me.PrintDocument11.DocumentName = "Cupom de Venda"
        '
        'PrintDocument22
        '
        Me.PrintDocument22.DocumentName = "Cupom de Venda"
        '
        'PrintDocument33
        '
        Me.PrintDocument33.DocumentName = "Cupom de Venda"
        '
        'recebtotal
        '
        Me.recebtotal.Location = New System.Drawing.Point(39, 25)
        Me.recebtotal.Name = "recebtotal"
        Me.recebtotal.Size = New System.Drawing.Size(79, 20)
        Me.recebtotal.TabIndex = 154
        '
        'recebPago
        '
        Me.recebPago.Location = New System.Drawing.Point(39, 55)
        Me.recebPago.Name = "recebPago"
        Me.recebPago.Size = New System.Drawing.Size(79, 20)
        Me.recebPago.TabIndex = 155
        '
        'BandeiraTextBox
        '
        Me.BandeiraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "bandeira", True))
        Me.BandeiraTextBox.Location = New System.Drawing.Point(83, 77)
        Me.BandeiraTextBox.Name = "BandeiraTextBox"
        Me.BandeiraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BandeiraTextBox.TabIndex = 1
        '
        'TrecebermercadoriasDataGridView
        '
        Me.TrecebermercadoriasDataGridView.AllowUserToAddRows = False
        Me.TrecebermercadoriasDataGridView.AllowUserToDeleteRows = False
        Me.TrecebermercadoriasDataGridView.AutoGenerateColumns = False
        Me.TrecebermercadoriasDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrecebermercadoriasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.TrecebermercadoriasDataGridView.DataSource = Me.TrecebermercadoriasBindingSource
        Me.TrecebermercadoriasDataGridView.Location = New System.Drawing.Point(52, 38)
        Me.TrecebermercadoriasDataGridView.Name = "TrecebermercadoriasDataGridView"
        Me.TrecebermercadoriasDataGridView.ReadOnly = True
        Me.TrecebermercadoriasDataGridView.RowHeadersVisible = False
        Me.TrecebermercadoriasDataGridView.Size = New System.Drawing.Size(45, 32)
        Me.TrecebermercadoriasDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "idproduto"
        Me.DataGridViewTextBoxColumn33.HeaderText = "idproduto"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "nota fiscal"
        Me.DataGridViewTextBoxColumn34.HeaderText = "nota fiscal"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 20
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "fornecedor"
        Me.DataGridViewTextBoxColumn35.HeaderText = "fornecedor"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 20
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "produtorecebido"
        Me.DataGridViewTextBoxColumn36.HeaderText = "produtorecebido"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "validade"
        Me.DataGridViewTextBoxColumn37.HeaderText = "validade"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 20
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "precocompra"
        Me.DataGridViewTextBoxColumn38.HeaderText = "precocompra"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Width = 20
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "precovenda"
        Me.DataGridViewTextBoxColumn39.HeaderText = "precovenda"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 20
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn40.HeaderText = "quantidadecomprada"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "datacompra"
        Me.DataGridViewTextBoxColumn41.HeaderText = "datacompra"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 20
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "codbarras"
        Me.DataGridViewTextBoxColumn42.HeaderText = "codbarras"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "lote"
        Me.DataGridViewTextBoxColumn43.HeaderText = "lote"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 20
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "quantidadevendida"
        Me.DataGridViewTextBoxColumn44.HeaderText = "quantidadevendida"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn45.HeaderText = "quantdadeestoque"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "status"
        Me.DataGridViewTextBoxColumn46.HeaderText = "status"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 50
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "baixa"
        Me.DataGridViewTextBoxColumn47.HeaderText = "baixa"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'TrecebermercadoriasBindingSource
        '
        Me.TrecebermercadoriasBindingSource.DataMember = "trecebermercadorias"
        Me.TrecebermercadoriasBindingSource.DataSource = Me.SistemaDataSet
        '
        'VendaId
        '
        Me.VendaId.AutoSize = True
        Me.VendaId.Location = New System.Drawing.Point(778, 70)
        Me.VendaId.Name = "VendaId"
        Me.VendaId.Size = New System.Drawing.Size(47, 13)
        Me.VendaId.TabIndex = 157
        Me.VendaId.Text = "VendaId"
        '
        'vQuantVenda
        '
        Me.vQuantVenda.Location = New System.Drawing.Point(722, 80)
        Me.vQuantVenda.Name = "vQuantVenda"
        Me.vQuantVenda.Size = New System.Drawing.Size(46, 20)
        Me.vQuantVenda.TabIndex = 158
        '
        'vEstoquea
        '
        Me.vEstoquea.Location = New System.Drawing.Point(769, 41)
        Me.vEstoquea.Name = "vEstoquea"
        Me.vEstoquea.Size = New System.Drawing.Size(46, 20)
        Me.vEstoquea.TabIndex = 159
        '
        'ids1a
        '
        Me.ids1a.Location = New System.Drawing.Point(762, 75)
        Me.ids1a.Name = "ids1a"
        Me.ids1a.Size = New System.Drawing.Size(46, 20)
        Me.ids1a.TabIndex = 160
        '
        'VencimentoTextBox1
        '
        Me.VencimentoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "vencimento", True))
        Me.VencimentoTextBox1.Enabled = False
        Me.VencimentoTextBox1.Location = New System.Drawing.Point(39, 63)
        Me.VencimentoTextBox1.Name = "VencimentoTextBox1"
        Me.VencimentoTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.VencimentoTextBox1.TabIndex = 1
        '
        'ncaixa
        '
        Me.ncaixa.AutoSize = True
        Me.ncaixa.Location = New System.Drawing.Point(108, 52)
        Me.ncaixa.Name = "ncaixa"
        Me.ncaixa.Size = New System.Drawing.Size(39, 13)
        Me.ncaixa.TabIndex = 161
        Me.ncaixa.Text = "Label4"
        '
        'PrintDocument4
        '
        Me.PrintDocument4.DocumentName = "Cupom de Venda"
        '
        'PrintDocument5
        '
        Me.PrintDocument5.DocumentName = "Cupom de Venda"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Location = New System.Drawing.Point(29, 8)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(92, 83)
        Me.Panel7.TabIndex = 162
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(8, 7)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(249, 112)
        Me.Panel4.TabIndex = 189
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Franklin Gothic Medium", 9.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(14, 425)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 193
        Me.Label1.Text = "Label1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Franklin Gothic Medium", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(13, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(138, 15)
        Me.Label4.TabIndex = 191
        Me.Label4.Text = "Sistema de Gerenciamento"
        '
        'txttroco
        '
        Me.txttroco.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txttroco.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.txttroco.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txttroco.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.txttroco.Font = New System.Drawing.Font("Franklin Gothic Demi", 66.0!)
        Me.txttroco.ForeColor = System.Drawing.Color.Red
        Me.txttroco.HideSelection = False
        Me.txttroco.Location = New System.Drawing.Point(8, 443)
        Me.txttroco.Margin = New System.Windows.Forms.Padding(0)
        Me.txttroco.Name = "txttroco"
        Me.txttroco.ReadOnly = True
        Me.txttroco.Size = New System.Drawing.Size(832, 100)
        Me.txttroco.TabIndex = 193
        Me.txttroco.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txttroco.UseWaitCursor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView3.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Enabled = False
        Me.DataGridView3.Location = New System.Drawing.Point(8, 127)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(832, 316)
        Me.DataGridView3.TabIndex = 194
        Me.DataGridView3.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.BackgroundColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Panel6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Panel6.Enabled = False
        Me.Panel6.Location = New System.Drawing.Point(8, 338)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(832, 10)
        Me.Panel6.TabIndex = 195
        Me.Panel6.TabStop = False
        '
        'lbltroco
        '
        Me.lbltroco.AutoSize = True
        Me.lbltroco.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lbltroco.Font = New System.Drawing.Font("Franklin Gothic Demi", 34.0!, System.Drawing.FontStyle.Underline)
        Me.lbltroco.ForeColor = System.Drawing.Color.Red
        Me.lbltroco.Location = New System.Drawing.Point(359, 374)
        Me.lbltroco.Name = "lbltroco"
        Me.lbltroco.Size = New System.Drawing.Size(0, 53)
        Me.lbltroco.TabIndex = 196
        '
        'vldesconto
        '
        Me.vldesconto.BackColor = System.Drawing.Color.Green
        Me.vldesconto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.vldesconto.Font = New System.Drawing.Font("Franklin Gothic Demi", 35.0!)
        Me.vldesconto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.vldesconto.Location = New System.Drawing.Point(29, 225)
        Me.vldesconto.Name = "vldesconto"
        Me.vldesconto.ReadOnly = True
        Me.vldesconto.Size = New System.Drawing.Size(256, 53)
        Me.vldesconto.TabIndex = 197
        Me.vldesconto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TvendasTableAdapter
        '
        Me.TvendasTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.tcontasTableAdapter = Me.TcontasTableAdapter
        Me.TableAdapterManager.testoqueTableAdapter = Nothing
        Me.TableAdapterManager.tfornecedoresTableAdapter = Nothing
        Me.TableAdapterManager.tfuncionariosTableAdapter = Nothing
        Me.TableAdapterManager.titensdavendaTableAdapter = Nothing
        Me.TableAdapterManager.tprodutosTableAdapter = Nothing
        Me.TableAdapterManager.trecebermercadoriasTableAdapter = Nothing
        Me.TableAdapterManager.tvendas2TableAdapter = Me.Tvendas2TableAdapter
        Me.TableAdapterManager.tvendasTableAdapter = Me.TvendasTableAdapter
        Me.TableAdapterManager.UpdateOrder = Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.usuariosTableAdapter = Me.UsuariosTableAdapter1
        '
        'TcontasTableAdapter
        '
        Me.TcontasTableAdapter.ClearBeforeFill = True
        '
        'Tvendas2TableAdapter
        '
        Me.Tvendas2TableAdapter.ClearBeforeFill = True
        '
        'UsuariosTableAdapter1
        '
        Me.UsuariosTableAdapter1.ClearBeforeFill = True
        '
        'Tcontas1TableAdapter
        '
        Me.Tcontas1TableAdapter.ClearBeforeFill = True
        '
        'SistemaDataSetBindingSource
        '
        Me.SistemaDataSetBindingSource.DataSource = Me.SistemaDataSet
        Me.SistemaDataSetBindingSource.Position = 0
        '
        'SistemaDataSetBindingSource1
        '
        Me.SistemaDataSetBindingSource1.DataSource = Me.SistemaDataSet
        Me.SistemaDataSetBindingSource1.Position = 0
        '
        'TrecebermercadoriasTableAdapter
        '
        Me.TrecebermercadoriasTableAdapter.ClearBeforeFill = True
        '
        'IdcancelaTextBox1
        '
        Me.IdcancelaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tvendas2BindingSource, "idcancela", True))
        Me.IdcancelaTextBox1.Location = New System.Drawing.Point(351, 61)
        Me.IdcancelaTextBox1.Name = "IdcancelaTextBox1"
        Me.IdcancelaTextBox1.Size = New System.Drawing.Size(47, 20)
        Me.IdcancelaTextBox1.TabIndex = 163
        '
        'IdcancelaTextBox2
        '
        Me.IdcancelaTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcontasBindingSource, "idcancela", True))
        Me.IdcancelaTextBox2.Location = New System.Drawing.Point(351, 78)
        Me.IdcancelaTextBox2.Name = "IdcancelaTextBox2"
        Me.IdcancelaTextBox2.Size = New System.Drawing.Size(47, 20)
        Me.IdcancelaTextBox2.TabIndex = 163
        '
        'PrintDocument1S
        '
        Me.PrintDocument1S.DocumentName = "Cupom de Venda"
        '
        'fecharVenda2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(850, 555)
        Me.Controls.Add(Me.lbltroco)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txttroco)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.txtrecebido)
        Me.Controls.Add(Me.txtvalor)
        Me.Controls.Add(Me.VencimentoTextBox)
        Me.Controls.Add(Me.DescricaoTextBox)
        Me.Controls.Add(Me.ClassificacaoTextBox)
        Me.Controls.Add(Me.ValorliquidoTextBox)
        Me.Controls.Add(Me.FormaTextBox)
        Me.Controls.Add(Me.ObservacoesTextBox)
        Me.Controls.Add(Me.CodTextBox)
        Me.Controls.Add(Me.SituacaoTextBox)
        Me.Controls.Add(Me.ValorfaturadoTextBox)
        Me.Controls.Add(Me.FormaPagamentoTextBox2)
        Me.Controls.Add(Me.Forma2TextBox)
        Me.Controls.Add(Me.MêsTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataDateTimePicker)
        Me.Controls.Add(Me.DataDateTimePicker1)
        Me.Controls.Add(Me.IdvendaTextBox1)
        Me.Controls.Add(Me.ValorTextBox1)
        Me.Controls.Add(Me.StatusTextBox1)
        Me.Controls.Add(Me.NcaixaTextBox1)
        Me.Controls.Add(Me.OperadorTextBox1)
        Me.Controls.Add(Me.FormapagamentoTextBox1)
        Me.Controls.Add(Me.ParcelasTextBox1)
        Me.Controls.Add(Me.PrevisaorecebimentoTextBox1)
        Me.Controls.Add(Me.IdvendaParcelaTextBox)
        Me.Controls.Add(Me.IdvendaTextBox)
        Me.Controls.Add(Me.ValorTextBox)
        Me.Controls.Add(Me.StatusTextBox)
        Me.Controls.Add(Me.NcaixaTextBox)
        Me.Controls.Add(Me.OperadorTextBox)
        Me.Controls.Add(Me.FormapagamentoTextBox)
        Me.Controls.Add(Me.ParcelasTextBox)
        Me.Controls.Add(Me.PrevisaorecebimentoTextBox)
        Me.Controls.Add(BandeiraLabel)
        Me.Controls.Add(Me.BandeiraTextBox)
        Me.Controls.Add(Me.txtoperador)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.txtvalor1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.recebPago)
        Me.Controls.Add(Me.recebtotal)
        Me.Controls.Add(Me.TrecebermercadoriasDataGridView)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Tvendas2DataGridView)
        Me.Controls.Add(Me.TcontasDataGridView)
        Me.Controls.Add(Me.VendaId)
        Me.Controls.Add(Me.vQuantVenda)
        Me.Controls.Add(Me.ids1a)
        Me.Controls.Add(Me.vEstoquea)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Controls.Add(Me.VencimentoTextBox1)
        Me.Controls.Add(Me.txtformapagamento)
        Me.Controls.Add(Me.txtncaixa)
        Me.Controls.Add(Me.ncaixa)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.vldesconto)
        Me.Controls.Add(IdcancelaLabel2)
        Me.Controls.Add(Me.IdcancelaTextBox2)
        Me.Controls.Add(IdcancelaLabel1)
        Me.Controls.Add(Me.IdcancelaTextBox1)
        Me.Controls.Add(IdcancelaLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(850, 555)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(850, 555)
        Me.Name = "fecharVenda2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fecharVenda2"
        CType(Me.TvendasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvendasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tvendas2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tvendas2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TcontasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TcontasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tcontas1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.TrecebermercadoriasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrecebermercadoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Panel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SistemaDataSetBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
