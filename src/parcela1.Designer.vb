<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class parcela1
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
        Dim BandeiraLabel As System.Windows.Forms.Label
        Dim ParcelasLabel As System.Windows.Forms.Label
        Dim TxjurosLabel As System.Windows.Forms.Label
        Dim TxparceladoLabel As System.Windows.Forms.Label
        Me.SistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.TcartaoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TcartaoTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcartaoTableAdapter()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBoxJN = New System.Windows.Forms.TextBox()
        Me.TextBoxJP = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        BandeiraLabel = New System.Windows.Forms.Label()
        ParcelasLabel = New System.Windows.Forms.Label()
        TxjurosLabel = New System.Windows.Forms.Label()
        TxparceladoLabel = New System.Windows.Forms.Label()
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TcartaoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BandeiraLabel
        '
        BandeiraLabel.AutoSize = True
        BandeiraLabel.Location = New System.Drawing.Point(190, 15)
        BandeiraLabel.Name = "BandeiraLabel"
        BandeiraLabel.TabIndex = 4
        BandeiraLabel.Text = "Bandeira:"
        '
        'ParcelasLabel
        '
        ParcelasLabel.AutoSize = True
        ParcelasLabel.Location = New System.Drawing.Point(190, 135)
        ParcelasLabel.Name = "ParcelasLabel"
        ParcelasLabel.TabIndex = 5
        ParcelasLabel.Text = "Nº de Parcelas:"
        '
        'TxjurosLabel
        '
        TxjurosLabel.AutoSize = True
        TxjurosLabel.Location = New System.Drawing.Point(190, 55)
        TxjurosLabel.Name = "TxjurosLabel"
        TxjurosLabel.TabIndex = 6
        TxjurosLabel.Text = "Taxa à Vista (%):"
        '
        'TxparceladoLabel
        '
        TxparceladoLabel.AutoSize = True
        TxparceladoLabel.Location = New System.Drawing.Point(190, 95)
        TxparceladoLabel.Name = "TxparceladoLabel"
        TxparceladoLabel.TabIndex = 7
        TxparceladoLabel.Text = "Taxa Parcelado (%):"
        '
        'SistemaDataSet
        '
        Me.SistemaDataSet.DataSetName = "sistemaDataSet"
        Me.SistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TcartaoBindingSource
        '
        Me.TcartaoBindingSource.DataMember = "tcartao"
        Me.TcartaoBindingSource.DataSource = Me.SistemaDataSet
        '
        'TcartaoTableAdapter
        '
        Me.TcartaoTableAdapter.ClearBeforeFill = True
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.TcartaoBindingSource
        Me.ListBox1.DisplayMember = "bandeira"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(15, 15)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(160, 150)
        Me.ListBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "bandeira", True))
        Me.TextBox2.Location = New System.Drawing.Point(330, 12)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(120, 24)
        Me.TextBox2.TabStop = False
        '
        'TextBoxJN
        '
        Me.TextBoxJN.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "txjurosM", True))
        Me.TextBoxJN.Location = New System.Drawing.Point(330, 52)
        Me.TextBoxJN.Name = "TextBoxJN"
        Me.TextBoxJN.ReadOnly = True
        Me.TextBoxJN.Size = New System.Drawing.Size(120, 24)
        Me.TextBoxJN.TabStop = False
        '
        'TextBoxJP
        '
        Me.TextBoxJP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TcartaoBindingSource, "txparceladoM", True))
        Me.TextBoxJP.Location = New System.Drawing.Point(330, 92)
        Me.TextBoxJP.Name = "TextBoxJP"
        Me.TextBoxJP.ReadOnly = True
        Me.TextBoxJP.Size = New System.Drawing.Size(120, 24)
        Me.TextBoxJP.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(330, 132)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(120, 24)
        Me.TextBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 180)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 35)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Confirmar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(325, 180)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(125, 35)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Cancelar (Esc)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'parcela1
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(470, 230)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBoxJN)
        Me.Controls.Add(Me.TextBoxJP)
        Me.Controls.Add(BandeiraLabel)
        Me.Controls.Add(ParcelasLabel)
        Me.Controls.Add(TxjurosLabel)
        Me.Controls.Add(TxparceladoLabel)
        Me.Font = New System.Drawing.Font("Franklin Gothic Medium", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "parcela1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Gerenciamento - Cartão de Débito"
        CType(Me.SistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TcartaoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents TcartaoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TcartaoTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcartaoTableAdapter
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxJN As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxJP As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
