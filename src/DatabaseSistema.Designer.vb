<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatabaseSistema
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DatabaseSistema))
        Me.teste = New System.Windows.Forms.Label()
        Me.btnLogar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSenha = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'teste
        '
        Me.teste.AutoSize = True
        Me.teste.Location = New System.Drawing.Point(265, -20)
        Me.teste.Name = "teste"
        Me.teste.Size = New System.Drawing.Size(130, 13)
        Me.teste.TabIndex = 91
        Me.teste.Text = "Clique para Reparar Local"
        '
        'btnLogar
        '
        Me.btnLogar.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLogar.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLogar.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnLogar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnLogar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogar.Font = New System.Drawing.Font("Franklin Gothic Medium", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLogar.Image = Global.Gerenciamento_com_PVD.My.Resources.Resources.Project15
        Me.btnLogar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLogar.Location = New System.Drawing.Point(205, 105)
        Me.btnLogar.Name = "btnLogar"
        Me.btnLogar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLogar.Size = New System.Drawing.Size(157, 35)
        Me.btnLogar.TabIndex = 92
        Me.btnLogar.Text = "      Reparar Database"
        Me.btnLogar.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(216, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 13)
        Me.Label1.TabIndex = 91
        Me.Label1.Text = "Clique para Reparar Local"
        '
        'txtSenha
        '
        Me.txtSenha.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.txtSenha.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSenha.Font = New System.Drawing.Font("Wingdings 2", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.txtSenha.Location = New System.Drawing.Point(205, 170)
        Me.txtSenha.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSenha.Name = "txtSenha"
        Me.txtSenha.PasswordChar = Global.Microsoft.VisualBasic.ChrW(61592)
        Me.txtSenha.Size = New System.Drawing.Size(157, 27)
        Me.txtSenha.TabIndex = 94
        Me.txtSenha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSenha.Visible = False
        '
        'DatabaseSistema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 275)
        Me.Controls.Add(Me.txtSenha)
        Me.Controls.Add(Me.btnLogar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.teste)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(583, 313)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(583, 313)
        Me.Name = "DatabaseSistema"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reparar Local do Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents teste As System.Windows.Forms.Label
    Friend WithEvents btnLogar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSenha As System.Windows.Forms.TextBox
End Class
