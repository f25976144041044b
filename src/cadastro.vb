''' <summary>
''' Registers new users in the usuarios table of SistemaDataSet through a bound form. On load and
''' after each save it refills the table, appends a blank row and moves onto it, so the controls
''' always edit a fresh record. Saving needs both login and password. It pushes control edits into
''' the row and then writes every pending dataset change through TableAdapterManager. Closing
''' through Button1 first refreshes frmAdm's user and employee tables.
''' </summary>
Public Class cadastro

    ''' <summary>
    ''' The order matters: Validate commits the focused control's text, EndEdit moves the binding
    ''' source's edit into the row, and only then does UpdateAll see the change to write.
    ''' </summary>
    Private Sub UsuariosBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles UsuariosBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.UsuariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub cadastro_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub cadastro_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
        ' A new blank row is appended so the form opens on an empty record rather than an existing
        ' user.
        Me.UsuariosBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row.
        Me.UsuariosBindingSource.MoveLast()
        LoginTextBox.Select()
        ' These indexes assume TipoComboBox has at least one item and PerfilComboBox at least two,
        ' or setting them throws.
        TipoComboBox.SelectedIndex = 0
        PerfilComboBox.SelectedIndex = 1
        If LoginTextBox.Text = "" Then
            Exit Sub
        End If
        ' Button1 is enabled here only when the login box already holds text; otherwise it keeps
        ' its designer state.
        If LoginTextBox.Text <> "" Then
            Me.Button1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Repeats the load sequence, without LimitesNaEscala, to start a new blank record after a
    ''' save.
    ''' </summary>
    Private Sub recarrega()
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
        Me.UsuariosBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row.
        Me.UsuariosBindingSource.MoveLast()
        LoginTextBox.Select()
        TipoComboBox.SelectedIndex = 0
        PerfilComboBox.SelectedIndex = 1
        If LoginTextBox.Text = "" Then
            Exit Sub
        End If
        If LoginTextBox.Text <> "" Then
            Me.Button1.Enabled = True
        End If
    End Sub

    Private Sub CódigoTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles CódigoTextBox.TextChanged
    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles salvar.Click
        ' Both fields filled saves; only one empty gives a message naming it; both empty gives a
        ' generic error and refocuses the login box.
        If LoginTextBox.Text <> "" And SenhaTextBox.Text <> "" Then
            ' CChar on a string yields its first character, so only the login's first letter is
            ' tested for lowercase.
            If Char.IsLower(CChar(LoginTextBox.Text)) Then
                LoginTextBox.SelectedText = Char.ToUpper(CChar(LoginTextBox.Text))
            End If
            Me.Validate()
            GravaCampos(Me.UsuariosBindingSource)
            Me.UsuariosBindingSource.EndEdit()
            ' Writes the new row, and any other pending change in SistemaDataSet, to the database.
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            MsgBox("Novo Usuário " & LoginTextBox.Text & " Cadastrado no Sistema.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
            LoginTextBox.Text = ""
            SenhaTextBox.Text = ""
            EstabelecimentonomeTextBox.Text = ""
            CnpjTextBox.Text = ""
            EnderecoTextBox.Text = ""
            LoginTextBox.Select()
            Button1.Enabled = True
            ' Reloads the table and adds another blank row for the next registration.
            recarrega()
        ElseIf LoginTextBox.Text = "" And SenhaTextBox.Text <> "" Then
            MsgBox("Insira um Login para o Usuário Antes de Salvar.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
        ElseIf LoginTextBox.Text <> "" And SenhaTextBox.Text = "" Then
            MsgBox("Insira uma Senha para o Usuário Antes de Salvar.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
        Else
            MsgBox("Erro ao Tentar Cadastrar o Usuário. Verifique os Campos Antes de Salvar.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
            LoginTextBox.Select()
        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Refills frmAdm's tables so that form shows the users saved here before this form closes.
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()
    End Sub

    Private Sub PerfilLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub CnpjLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SenhaLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TipoLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LoginLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub EnderecoLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub EstabelecimentonomeLabel_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PerfilComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles PerfilComboBox.SelectedIndexChanged

    End Sub

    Private Sub TipoComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TipoComboBox.SelectedIndexChanged

    End Sub
End Class
