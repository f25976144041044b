''' <summary>
''' Edits employee rows bound to a dataset table, with the admission date picker locked unless the
''' sim radio button is checked. Loading fills the table and makes an empty salary box bind as a
''' database null. Saving commits pending edits, pushes all changes to the database and reloads the
''' table. Button1 saves the same way, refreshes frmAdm's employee and user tables, and closes the
''' form.
''' </summary>
Public Class funcieditar
    Private Sub TfuncionariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TfuncionariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub
    Private Sub funcieditar_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        Me.TfuncionariosTableAdapter.Fill(Me.SistemaDataSet.tfuncionarios)
        ' Under Mono an empty salary box is not taken as an empty value: the box could not be left nor the form closed.
        AddHandler SalárioTextBox.DataBindings("Text").Parse, Sub(o, ev) If Equals(ev.Value, "") Then ev.Value = DBNull.Value
        AdmissaoDateTimePicker.Enabled = False
        CargoTextBox.Focus()
        AdmissaoDateTimePicker.Enabled = False
        ' Checking nao raises nao_CheckedChanged, which keeps the date picker disabled until sim
        ' is chosen.
        nao.Checked = True
    End Sub
    Private Sub recarrega()
        Me.TfuncionariosTableAdapter.Fill(Me.SistemaDataSet.tfuncionarios)
        AdmissaoDateTimePicker.Enabled = False
        CargoTextBox.Focus()
        AdmissaoDateTimePicker.Enabled = False
        nao.Checked = True
    End Sub
    Private Sub salvar_Click(sender As System.Object, e As System.EventArgs) Handles salvar.Click
        Me.Validate()
        ' Validate pushes the focused control's value into the binding, then EndEdit commits the
        ' current row so UpdateAll sees the edit.
        Me.TfuncionariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
        MsgBox("Os Valores do Funcionário Atual Foram Gravados no Sistema.",
               MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
        NomeTextBox.Select()
        ' Refills from the database and resets the lock and radio buttons, so focus ends on
        ' CargoTextBox, not NomeTextBox.
        recarrega()

    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.TfuncionariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
        ' Refreshes frmAdm's copies so its views show the saved rows after this form closes.
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()
    End Sub
    Private Sub nao_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles nao.CheckedChanged
        ' Both radio handlers run the same test, so the picker follows whichever button is
        ' checked; with neither checked it is left as it was.
        If sim.Checked = True Then
            AdmissaoDateTimePicker.Enabled = True
        ElseIf nao.Checked = True Then
            AdmissaoDateTimePicker.Enabled = False
        End If
    End Sub
    Private Sub sim_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles sim.CheckedChanged
        If sim.Checked = True Then
            AdmissaoDateTimePicker.Enabled = True
        ElseIf nao.Checked = True Then
            AdmissaoDateTimePicker.Enabled = False
        End If
    End Sub
End Class
