<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class relatorioaReceber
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(relatorioaReceber))
        Me.tcontasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.sistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tcontasTableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontasTableAdapter()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.tcontasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcontasBindingSource
        '
        Me.tcontasBindingSource.DataMember = "tcontas"
        Me.tcontasBindingSource.DataSource = Me.sistemaDataSet
        '
        'sistemaDataSet
        '
        Me.sistemaDataSet.DataSetName = "sistemaDataSet"
        Me.sistemaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tcontasBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DisplayName = "Relatório de Contas a Receber - Sistema de Gerenciamento"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Gerenciamento_com_PVD.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 54)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.DisplayName = "Sistema de Gerenciamento"
        Me.ReportViewer1.Size = New System.Drawing.Size(984, 576)
        Me.ReportViewer1.TabIndex = 0
        '
        'tcontasTableAdapter
        '
        Me.tcontasTableAdapter.ClearBeforeFill = True
        '
        'Panel7
        '
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = My.Resources.Resources.favicon_32x32
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel7.Location = New System.Drawing.Point(276, 13)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(41, 36)
        Me.Panel7.TabIndex = 81
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Franklin Gothic Medium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(316, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(380, 21)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "Manipulador de Contas do Sistema de Gerenciamento"
        '
        'relatorioaReceber
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1008, 642)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "relatorioaReceber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manipular Contas de Forma Avançada - Sistema de Gerenciamento"
        CType(Me.tcontasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tcontasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents sistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents tcontasTableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontasTableAdapter
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
