<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formFecharSistema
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnlogin = New System.Windows.Forms.Button()
        Me.btnsair = New System.Windows.Forms.Button()
        Me.btnvoltar = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Franklin Gothic Demi", 20.0!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(4, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(398, 42)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Encerrar Caixa"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.GroupBox1.Controls.Add(Me.btnlogin)
        Me.GroupBox1.Controls.Add(Me.btnsair)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(382, 85)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Como Deseja Encerrar o Caixa? "
        '
        'btnlogin
        '
        Me.btnlogin.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnlogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnlogin.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnlogin.Location = New System.Drawing.Point(14, 29)
        Me.btnlogin.Name = "btnlogin"
        Me.btnlogin.Size = New System.Drawing.Size(170, 40)
        Me.btnlogin.TabIndex = 0
        Me.btnlogin.Text = "Fechar o Caixa e Voltar ao Login"
        Me.btnlogin.UseVisualStyleBackColor = False
        '
        'btnsair
        '
        Me.btnsair.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnsair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnsair.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnsair.Location = New System.Drawing.Point(198, 29)
        Me.btnsair.Name = "btnsair"
        Me.btnsair.Size = New System.Drawing.Size(170, 40)
        Me.btnsair.TabIndex = 1
        Me.btnsair.Text = "Sair do Sistema"
        Me.btnsair.UseVisualStyleBackColor = False
        '
        'btnvoltar
        '
        Me.btnvoltar.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnvoltar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnvoltar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnvoltar.Location = New System.Drawing.Point(209, 149)
        Me.btnvoltar.Name = "btnvoltar"
        Me.btnvoltar.Size = New System.Drawing.Size(185, 30)
        Me.btnvoltar.TabIndex = 2
        Me.btnvoltar.Text = "Retornar ao Caixa (Esc)"
        Me.btnvoltar.UseVisualStyleBackColor = False
        '
        'formFecharSistema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnvoltar
        Me.ClientSize = New System.Drawing.Size(406, 190)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnvoltar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formFecharSistema"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Gerenciamento - Encerrar Caixa"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnlogin As System.Windows.Forms.Button
    Friend WithEvents btnsair As System.Windows.Forms.Button
    Friend WithEvents btnvoltar As System.Windows.Forms.Button
End Class
