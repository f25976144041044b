''' <summary>
''' Deletes supplier records. On load the form scales itself and fills its supplier table. The
''' salvar button asks for confirmation, removes the current row through the binding source, sends
''' the change with UpdateAll and then reloads. Button1 refills the supplier and user tables on
''' frmAdm before closing, so that form shows the result.
''' </summary>
Public Class frmFornecEx

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The other form keeps its own dataset, so it must be refilled here or it would still list
        ' deleted suppliers.
        frmAdm.TfornecedoresTableAdapter.Fill(frmAdm.SistemaDataSet.tfornecedores)
        frmAdm.TfornecedoresTableAdapter.Fill(frmAdm.SistemaDataSet.tfornecedores)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()
    End Sub

    Private Sub TfornecedoresBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit pending edits from bound controls into the dataset before
        ' UpdateAll writes every changed table.
        Me.Validate()
        Me.TfornecedoresBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub frmFornecEx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)

    End Sub

    Private Sub recarrega()
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
    End Sub

    Private Sub salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salvar.Click
        intPerguntae = MsgBox("Tem Certeza de Que Deseja Excluir Este Fornecedor?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Zenretor - Sistema de Gerenciamento")
        If intPerguntae = vbYes Then
            ' RemoveCurrent only marks the row deleted locally; UpdateAll sends the delete. Nothing
            ' is done if no supplier is loaded.
            If TfornecedoresBindingSource.Current Is Nothing Then Exit Sub
            TfornecedoresBindingSource.RemoveCurrent()
            Me.Validate()
            Me.TfornecedoresBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            MsgBox("Excluído Com Suecesso. Esta Ação Não Pode Ser Desfeita.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            ' Reloading from the database makes the bound controls match what was actually stored.
            recarrega()
        Else
            ' Answering No leaves the dataset and database untouched.
            MsgBox("Nada Foi Alterado. O Fornecedor Permanece Ativo no Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        End If
    End Sub

End Class
