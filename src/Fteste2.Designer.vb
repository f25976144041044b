<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fteste2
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
        Me.Label_1 = New System.Windows.Forms.Label()
        Me.Label_4 = New System.Windows.Forms.Label()
        Me.Label_2 = New System.Windows.Forms.Label()
        Me.Label_f = New System.Windows.Forms.Label()
        Me.Timer_1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label_1
        '
        Me.Label_1.AutoSize = True
        Me.Label_1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_1.Font = New System.Drawing.Font("Franklin Gothic Medium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_1.ForeColor = System.Drawing.Color.Red
        Me.Label_1.Location = New System.Drawing.Point(175, 220)
        Me.Label_1.Name = "Label_1"
        Me.Label_1.Size = New System.Drawing.Size(414, 30)
        Me.Label_1.TabIndex = 15
        Me.Label_1.Text = "Reiniciando as Configurações de Teste"
        Me.Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_4
        '
        Me.Label_4.AutoSize = True
        Me.Label_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_4.Location = New System.Drawing.Point(191, 8)
        Me.Label_4.Name = "Label_4"
        Me.Label_4.Size = New System.Drawing.Size(411, 17)
        Me.Label_4.TabIndex = 16
        Me.Label_4.Text = "Sistema de Teste. Compre o Sistema para Retirar as Limitações"
        '
        'Label_2
        '
        Me.Label_2.AutoSize = True
        Me.Label_2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_2.Font = New System.Drawing.Font("Franklin Gothic Medium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label_2.Location = New System.Drawing.Point(21, 220)
        Me.Label_2.Name = "Label_2"
        Me.Label_2.Size = New System.Drawing.Size(660, 30)
        Me.Label_2.TabIndex = 13
        Me.Label_2.Text = "Aguarde... Esse Sistema é para Testes. Executando Limitações"
        '
        'Label_f
        '
        Me.Label_f.AutoSize = True
        Me.Label_f.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_f.Font = New System.Drawing.Font("Franklin Gothic Medium", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_f.ForeColor = System.Drawing.Color.Red
        Me.Label_f.Location = New System.Drawing.Point(194, 220)
        Me.Label_f.Name = "Label_f"
        Me.Label_f.Size = New System.Drawing.Size(376, 30)
        Me.Label_f.TabIndex = 14
        Me.Label_f.Text = "Carregando Tela de PDV Outra Vez!"
        '
        'Timer_1
        '
        Me.Timer_1.Enabled = True
        Me.Timer_1.Interval = 1000
        '
        'Label_3
        '
        Me.Label_3.AutoSize = True
        Me.Label_3.Location = New System.Drawing.Point(80, 305)
        Me.Label_3.Name = "Label_3"
        Me.Label_3.Size = New System.Drawing.Size(39, 13)
        Me.Label_3.TabIndex = 17
        Me.Label_3.Text = "Label3"
        '
        'Fteste2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.Gerenciamento_com_PVD.My.Resources.Resources.Logo2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(700, 259)
        Me.Controls.Add(Me.Label_3)
        Me.Controls.Add(Me.Label_1)
        Me.Controls.Add(Me.Label_4)
        Me.Controls.Add(Me.Label_2)
        Me.Controls.Add(Me.Label_f)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Fteste2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fteste2"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_1 As System.Windows.Forms.Label
    Friend WithEvents Label_4 As System.Windows.Forms.Label
    Friend WithEvents Label_2 As System.Windows.Forms.Label
    Friend WithEvents Label_f As System.Windows.Forms.Label
    Friend WithEvents Timer_1 As System.Windows.Forms.Timer
    Friend WithEvents Label_3 As System.Windows.Forms.Label
End Class
