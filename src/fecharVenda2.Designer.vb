<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fecharVenda2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TvendasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TvendasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tvendasTableAdapter
    Friend WithEvents TableAdapterManager As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TvendasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Tvendas2TableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tvendas2TableAdapter
    Friend WithEvents Tvendas2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tvendas2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IdvendaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NcaixaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OperadorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormapagamentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParcelasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrevisaorecebimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdvendaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ValorTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NcaixaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OperadorTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FormapagamentoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ParcelasTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PrevisaorecebimentoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IdvendaParcelaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtformapagamento As System.Windows.Forms.TextBox
    Friend WithEvents txtncaixa As System.Windows.Forms.TextBox
    Friend WithEvents txtvalor1 As System.Windows.Forms.TextBox
    Friend WithEvents txtoperador As System.Windows.Forms.TextBox
    Friend WithEvents UsuariosTableAdapter1 As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.usuariosTableAdapter
    Friend WithEvents txtvalor As System.Windows.Forms.TextBox
    Friend WithEvents txtrecebido As System.Windows.Forms.TextBox
    Friend WithEvents DataDateTimePicker1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataDateTimePicker As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents volte As System.Windows.Forms.Label
    Friend WithEvents idcaixa As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TcontasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TcontasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontasTableAdapter
    Friend WithEvents TcontasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DescricaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassificacaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorliquidoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ObservacoesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SituacaoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValorfaturadoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormaPagamentoTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Forma2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents MêsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tcontas1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tcontas1TableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontas1TableAdapter
    Friend WithEvents VencimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SistemaDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SistemaDataSetBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PrintDocument11 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument22 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument33 As System.Drawing.Printing.PrintDocument
    Friend WithEvents recebtotal As System.Windows.Forms.TextBox
    Friend WithEvents recebPago As System.Windows.Forms.TextBox
    Friend WithEvents BandeiraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TrecebermercadoriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrecebermercadoriasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter
    Friend WithEvents TrecebermercadoriasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents VendaId As System.Windows.Forms.Label
    Friend WithEvents vQuantVenda As System.Windows.Forms.TextBox
    Friend WithEvents vEstoquea As System.Windows.Forms.TextBox
    Friend WithEvents ids1a As System.Windows.Forms.TextBox
    Friend WithEvents VencimentoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ncaixa As System.Windows.Forms.Label
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument5 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txttroco As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel6 As System.Windows.Forms.DataGridView
    Friend WithEvents lbltroco As System.Windows.Forms.Label
    Friend WithEvents vldesconto As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents idcancela As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gravaid As System.Windows.Forms.TextBox
    Friend WithEvents IdcancelaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdcancelaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IdcancelaTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1S As System.Drawing.Printing.PrintDocument
    Friend WithEvents IdcancelaTextBox3 As System.Windows.Forms.TextBox
End Class
