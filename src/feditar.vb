''' <summary>
''' Form for editing the records of the usuarios table. On load, and again after each save, it fills
''' the dataset from the database and masks the password box. The sim and nao radio buttons switch
''' the password between shown and masked. Saving commits the pending edit, writes every dataset
''' change through the TableAdapterManager, then reloads. Button3 refills the admin form's employee
''' and user tables before closing, so those tables reflect the edits.
''' </summary>
Public Class feditar

    Private Sub UsuariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.UsuariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
    End Sub

    Private Sub feditar_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub feditar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
        ' Checking nao only raises sim.CheckedChanged if sim was checked before, so the test below
        ' still sets the mask when no event fires.
        nao.Checked = True
        If sim.Checked Then
            SenhaTextBox.PasswordChar = ""

        ElseIf nao.Checked Then
            SenhaTextBox.PasswordChar = "•"

        End If
    End Sub
    Private Sub recarrega()
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
        nao.Checked = True
        If sim.Checked Then
            SenhaTextBox.PasswordChar = ""

        ElseIf nao.Checked Then
            SenhaTextBox.PasswordChar = "•"

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()
    End Sub

    Private Sub SenhaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenhaTextBox.TextChanged



    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sim.CheckedChanged
        ' sim.CheckedChanged fires when sim becomes checked and when it becomes unchecked, so this
        ' one handler covers both choices and nao's handler stays empty.
        If sim.Checked Then
            SenhaTextBox.PasswordChar = ""

        ElseIf nao.Checked Then
            SenhaTextBox.PasswordChar = "•"

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nao.CheckedChanged
    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salvar.Click
        If Char.IsLower(LoginTextBox.Text) Then
            LoginTextBox.SelectedText = Char.ToUpper(LoginTextBox.Text)
        End If
        ' Order matters: Validate commits the control being edited, EndEdit pushes the current row
        ' into the dataset, and only then can UpdateAll send it to the database.
        Me.Validate()
        Me.UsuariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
        MsgBox("Os Valores Atuais Foram Gravados no Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        LoginTextBox.Select()
        ' Refilling loads what the database now holds and sets nao again, which masks the password
        ' after each save.
        recarrega()
    End Sub
End Class
