''' <summary>
''' Edits supplier rows in the tfornecedores table through bound controls. Loading fills the table
''' and focuses the company field. Saving commits edits through the table adapter manager, confirms,
''' and reloads. Closing refreshes frmAdm's supplier and user tables.
''' </summary>
Public Class frmFornecEd
    Private Sub TfornecedoresBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.TfornecedoresBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub frmFornecEd_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        Me.EmpresaTextBox.Select()

    End Sub
    Private Sub recarrega()
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        Me.EmpresaTextBox.Select()
    End Sub

    Private Sub salvar_Click(sender As System.Object, e As System.EventArgs) Handles salvar.Click
        ' Validate and EndEdit push the value still being typed into the bound row, so UpdateAll
        ' also writes that last edit.
        Me.Validate()
        Me.TfornecedoresBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
        MsgBox("Os Dados do Fornecedor " & Me.EmpresaTextBox.Text & " Foram Gravados no Sistema.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
        Me.EmpresaTextBox.Select()
        ' Refilling after UpdateAll makes the form show the rows as stored in the database.
        recarrega()

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Refreshing frmAdm's tables before closing lets that form show the saved changes.
        frmAdm.TfornecedoresTableAdapter.Fill(frmAdm.SistemaDataSet.tfornecedores)
        frmAdm.TfornecedoresTableAdapter.Fill(frmAdm.SistemaDataSet.tfornecedores)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()

    End Sub
End Class
