Public Class frmFornecedores

    Private Sub frmFornecedores_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        'abre arquivo para receber os dados
        Me.TfornecedoresBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row.
        Me.TfornecedoresBindingSource.MoveLast()
        'Ajusta o cursor para o campo Empresa
        Me.EmpresaTextBox.Select()

        If EmpresaTextBox.Text = "" Then
            Return
        End If
        If EmpresaTextBox.Text <> "" Then
            Me.Button1.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Reloads the table and adds a fresh row, so the next entry is a new insert rather than an
    ''' edit of the saved one.
    ''' </summary>
    Private Sub recarrega()
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        'abre arquivo para receber os dados
        Me.TfornecedoresBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row.
        Me.TfornecedoresBindingSource.MoveLast()
        'Ajusta o cursor para o campo Empresa
        Me.EmpresaTextBox.Select()

        If EmpresaTextBox.Text = "" Then
            Return
        End If
        If EmpresaTextBox.Text <> "" Then
            Me.Button1.Enabled = True
        End If

    End Sub

    Private Sub TfornecedoresBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.TfornecedoresBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub salvar_Click(sender As System.Object, e As System.EventArgs) Handles salvar.Click
        ' Only the company name is required; the other fields may be left empty.
        If EmpresaTextBox.Text <> "" Then

            'Salva no sistema
            Me.Validate()
            ' EndEdit commits the pending row from AddNew into the table; without it UpdateAll
            ' finds nothing to insert.
            Me.TfornecedoresBindingSource.EndEdit()
            ' Only the supplier adapter is set on the manager, so this writes only the
            ' tfornecedores table. If the write throws, the message and clearing below never run.
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            'Avisa usuário
            MsgBox("O Fornecedor " & EmpresaTextBox.Text & " Foi Cadastrado no Sistema.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")

            'Limpa caixas de texto
            EmpresaTextBox.Text = ""
            ResponsavelTextBox.Text = ""
            TelefoneTextBox.Text = ""
            SegmentoTextBox.Text = ""

            'Ajusta o cursor para o campo Empresa
            EmpresaTextBox.Select()
            'Habilita botão fechar
            Me.Button1.Enabled = True

            'recarrega tabela de fornecedores
            recarrega()
        Else
            MsgBox("Erro ao Tentar Cadastrar o Fornecedor. Insira Um Nome Antes de Salvar.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
            'Ajusta o cursor para o campo Empresa
            EmpresaTextBox.Select()
        End If


    End Sub

    ''' <summary>
    ''' The form has no close box, so this button is how it closes and refreshes frmAdm's lists.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        'recarrega tabela de fornecedores
        frmAdm.TfornecedoresTableAdapter.Fill(frmAdm.SistemaDataSet.tfornecedores)
        frmAdm.TfornecedoresTableAdapter.Fill(frmAdm.SistemaDataSet.tfornecedores)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()


    End Sub
End Class
