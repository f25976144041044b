''' <summary>
''' Windows form that shows records from the usuarios table and deletes the current one after a
''' Yes/No confirmation. Load fills SistemaDataSet.usuarios, and UsuariosBindingSource moves through
''' those rows. A confirmed delete removes the row, writes the DataSet back through
''' TableAdapterManager.UpdateAll and then refills the table. Button3 refills frmAdm's tables from
''' the database before closing, so that form shows the change.
''' </summary>
Public Class fexcluir

    Private Sub UsuariosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate commits the value being typed in the focused control. EndEdit then pushes the
        ' binding source's edit into the DataSet row, so UpdateAll sees it.
        Me.Validate()
        Me.UsuariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
    End Sub

    Private Sub fexcluir_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub fexcluir_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        ' Fills the DataSet table that the bound controls and the delete handler read from.
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
    End Sub

    Private Sub recarrega()
        ' Reads usuarios again so the bound controls show the table as stored after a delete.
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
    End Sub

    Private Sub BindingNavigator1_RefreshItems(sender As Object, e As EventArgs)

    End Sub

    Private Sub CódigoTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles CódigoTextBox.TextChanged

    End Sub


    Private Sub LoginTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles LoginTextBox.TextChanged

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' frmAdm is the default instance of that form, and it has its own SistemaDataSet.
        ' Refilling it here keeps it from showing the deleted user.
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()
    End Sub

    Private Sub ToolStripButton7_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.UsuariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs)


    End Sub

    Private Sub confirmarexclusao_Click(sender As System.Object, e As System.EventArgs) Handles confirmarexclusao.Click

        intPerguntae = MsgBox("Tem Certeza de Que Deseja Excluir Este Usuário?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Zenretor - Sistema de Gerenciamento")

        ' Any answer other than Yes leaves the data untouched.
        If intPerguntae = MsgBoxResult.Yes Then

            ' This only marks the current row deleted in the DataSet; the database changes at
            ' UpdateAll. With no rows there is no current item, so nothing is removed.
            If UsuariosBindingSource.Current Is Nothing Then Exit Sub
            UsuariosBindingSource.RemoveCurrent()

            ' These run after RemoveCurrent, so the delete and any pending edit go to the database
            ' in one UpdateAll call.
            Me.Validate()
            Me.UsuariosBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            MsgBox("Excluído Com Suecesso. Esta Ação Não Pode Ser Desfeita.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

            recarrega()
        Else

            MsgBox("Nada Foi Alterado. O Usuário Permanece Ativo no Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")


        End If

    End Sub


    Private Sub RectangleShape1_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
