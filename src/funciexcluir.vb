''' <summary>
''' Lets the user delete the current employee record after a yes/no confirmation and writes the
''' deletion to the database at once. On load and after each deletion, the employee table is filled
''' into SistemaDataSet and the admission date picker is disabled, so that field can be viewed but
''' not edited. Button1 refreshes frmAdm's employee and user tables before closing, so that form
''' shows the change.
''' </summary>
Public Class funciexcluir


    ''' <summary>
    ''' Pushes the controls' values into the binding source, then into the dataset, then sends every
    ''' pending row change to the database through the manager.
    ''' </summary>
    Private Sub TfuncionariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TfuncionariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub funciexcluir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        Me.TfuncionariosTableAdapter.Fill(Me.SistemaDataSet.tfuncionarios)
        ' Under Mono an empty salary box is not taken as an empty value: the box could not be left nor the form closed.
        AddHandler SalárioTextBox.DataBindings("Text").Parse, Sub(o, ev) If Equals(ev.Value, "") Then ev.Value = DBNull.Value
        AdmissaoDateTimePicker.Enabled = False
    End Sub

    Private Sub recarrega()

        Me.TfuncionariosTableAdapter.Fill(Me.SistemaDataSet.tfuncionarios)
        AdmissaoDateTimePicker.Enabled = False

    End Sub

    Private Sub AdmissaoDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdmissaoDateTimePicker.ValueChanged

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()

    End Sub

    Private Sub salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salvar.Click
        intPerguntae = MsgBox("Tem Certeza de Que Deseja Excluir Este Funcionário?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Zenretor - Sistema de Gerenciamento")

        ' No, the only other button, falls to the Else branch.
        If intPerguntae = MsgBoxResult.Yes AndAlso Me.TfuncionariosBindingSource.Current IsNot Nothing Then
            ' se pressionou SIM
            Me.TfuncionariosBindingSource.RemoveCurrent()
            Me.Validate()

            Me.TfuncionariosBindingSource.EndEdit()
            ' RemoveCurrent only marks the row as deleted in the dataset; this call carries out
            ' the delete in the database.
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            MsgBox("O Funcionário Foi Excluído. Esta Ação Não Pode Ser Desfeita.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
            ' Reloads so the list shows the database's rows after the delete.
            recarrega()
        Else
            'se pressionou NÃO
            MsgBox("Nada Foi Alterado. O Funcionário Permanece Cadastrado no Sistema.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")

        End If

    End Sub
End Class
