' Declares the controls and data components of a Windows Forms cash-register window. It includes
' text boxes, three data grids, buttons, labels, a tool strip, several timers, and BindingSource
' and typed table adapter pairs from the project's generated dataset. Construction runs
' InitializeComponent, which fills these WithEvents fields so that any handler declared with
' Handles against them is attached automatically. The form also keeps a private integer field and
' an OLE DB connection object. Disposal releases the components container before the base form is
' torn down. The System.Math import lets members such as Round or Abs be called unqualified
' throughout the class.
Imports System.Math
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCaixa
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents gives each control assembly-wide access and lets Handles clauses bind to
    ''' its events; assigning a new object to one of these fields detaches those handlers from the
    ''' old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents somado As System.Windows.Forms.TextBox
    Friend WithEvents ConfBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The typed adapter types come from the sistemaDataSetTableAdapters namespace of the generated
    ''' dataset, so renaming or removing a table there breaks these declarations at compile time.
    ''' </summary>
    Friend WithEvents ConfTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.confTableAdapter
    Friend WithEvents EnderecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CidadeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CNPJTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NdoCaixaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cidadetempo As System.Windows.Forms.TextBox
    Friend WithEvents recebeautorizacao As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents idprod As System.Windows.Forms.TextBox
    Friend WithEvents reimpressao As System.Windows.Forms.TextBox
    Friend WithEvents TrecebermercadoriasBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Like the conf pair above, this adapter and binding source are separate objects; filling
    ''' through the adapter only reaches bound controls if the binding source points at the same
    ''' table instance.
    ''' </summary>
    Friend WithEvents TrecebermercadoriasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.trecebermercadoriasTableAdapter
    Friend WithEvents IdprodutoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProdutorecebidoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrecovendaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodbarrasTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantidadevendidaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantdadeestoqueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BaixaTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Column fields are numbered out of order here; a grid shows columns in the order they were
    ''' added to its Columns collection or by DisplayIndex, not in field declaration order.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Conf1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A second adapter and binding source for a distinct table type, kept apart from
    ''' ConfTableAdapter, so filling one does not refresh controls bound to the other.
    ''' </summary>
    Friend WithEvents Conf1TableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.conf1TableAdapter
    Friend WithEvents ImagemPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CidadeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NdoCaixaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EstabelecimentoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TrecebermercadoriasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents recebecodigo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A third grid alongside DataGridView1 and TrecebermercadoriasDataGridView; each has its own
    ''' Columns collection, so column changes must be made per grid.
    ''' </summary>
    Friend WithEvents DataGridView10 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The fields suffixed with 1 are separate controls from the similarly named ones above;
    ''' writing to one set leaves the other unchanged unless both are bound to the same source.
    ''' </summary>
    Friend WithEvents IdprodutoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProdutorecebidoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PrecovendaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CodbarrasTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents QuantidadevendidaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents QuantdadeestoqueTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BaixaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents QuantnoestoqueTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents idprod1 As System.Windows.Forms.TextBox
    Friend WithEvents reimpressao1 As System.Windows.Forms.TextBox
    Friend WithEvents tba1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Although named like a label, label12 is declared as a TextBox, so code must use TextBox
    ''' members on it.
    ''' </summary>
    Friend WithEvents label12 As System.Windows.Forms.TextBox
    Friend WithEvents FillByProdToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ProdutorecebidoToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ProdutorecebidoToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByProdToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtendereco As System.Windows.Forms.Label
    Friend WithEvents EnderecoLabel1 As System.Windows.Forms.Label
    Friend WithEvents CidadeLabel1 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents caixam As System.Windows.Forms.Label
    Friend WithEvents Label_24 As System.Windows.Forms.Label
    Friend WithEvents Label_23 As System.Windows.Forms.Label
    Friend WithEvents Label_22 As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers may touch these controls
    ''' directly; none ticks until Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents Timer_3 As System.Windows.Forms.Timer
    Friend WithEvents Timer_2 As System.Windows.Forms.Timer
    Friend WithEvents Label_11 As System.Windows.Forms.Label
    Friend WithEvents Timer_1 As System.Windows.Forms.Timer
    Friend WithEvents Timer_111 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

#Region "Inicio 1"

    ''' <summary>
    ''' An Integer field, zero by language default when the form is created.
    ''' </summary>
    Private var As Integer

    ''' <summary>
    ''' The connection is created as a field initializer, which runs before the constructor body and
    ''' so before InitializeComponent; it is not opened here, and a ConnectionString must be set and
    ''' Open called before commands use it. The Dispose override below does not reference it
    ''' directly.
    ''' </summary>
    Private cn As New OleDbConnection

#End Region

    ''' <summary>
    ''' InitializeComponent must run before any code touches the control fields, since they stay
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base form is disposed even if disposing the components
        ' container throws.
        Try
            ' components can be Nothing, so the check avoids a NullReferenceException; when
            ' disposing is False the call comes from finalization, and managed objects are left
            ' alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose releases the window handle and child controls, so it must run last,
            ' after the container is released.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
