<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class relatorioDetalhado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(relatorioDetalhado))
        Me.tcontas1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.sistemaDataSet = New Gerenciamento_com_PVD.sistemaDataSet()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tcontas1TableAdapter = New Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontas1TableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        CType(Me.tcontas1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sistemaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcontas1BindingSource
        '
        Me.tcontas1BindingSource.DataMember = "tcontas1"
        Me.tcontas1BindingSource.DataSource = Me.sistemaDataSet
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
        Me.ReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.None
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tcontas1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DisplayName = "Relatório de Contas a Pagar - Sistema de Gerenciamento"
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Gerenciamento_com_PVD.Relatório Contas.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(41, 47)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.Size = New System.Drawing.Size(798, 468)
        Me.ReportViewer1.TabIndex = 0
        '
        'tcontas1TableAdapter
        '
        Me.tcontas1TableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Franklin Gothic Medium", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(254, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(380, 21)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Manipulador de Contas do Sistema de Gerenciamento"
        '
        'Panel7
        '
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImage = My.Resources.Resources.favicon_32x32
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel7.Location = New System.Drawing.Point(214, 9)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(41, 36)
        Me.Panel7.TabIndex = 79
        '
        'relatorioDetalhado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(872, 532)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "relatorioDetalhado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manipular Contas de Forma Avançada - Sistema de Gerenciamento"
        CType(Me.tcontas1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sistemaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tcontas1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents sistemaDataSet As Gerenciamento_com_PVD.sistemaDataSet
    Friend WithEvents tcontas1TableAdapter As Gerenciamento_com_PVD.sistemaDataSetTableAdapters.tcontas1TableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
End Class
