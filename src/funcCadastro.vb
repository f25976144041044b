Public Class funcCadastro

    Private Sub TfuncionariosBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TfuncionariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub funcCadastro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        ' ClearBeforeFill reloads the table, and AddNew then binds the controls to a blank new
        ' row, so each entry starts as an insert.
        Me.TfuncionariosTableAdapter.Fill(Me.SistemaDataSet.tfuncionarios)
        ' Under Mono an empty salary box is not taken as an empty value: the box could not be left nor the form closed.
        AddHandler SalárioTextBox.DataBindings("Text").Parse, Sub(o, ev) If Equals(ev.Value, "") Then ev.Value = DBNull.Value
        Me.TfuncionariosBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row. The move to the new row stops at its blank admission
        ' date, which the picker can't show (it keeps its date): each field is then shown from the new row.
        Try
            Me.TfuncionariosBindingSource.MoveLast()
        Catch
        End Try
        LeCampos(Me.TfuncionariosBindingSource)
        NomeTextBox.Select()
        If NomeTextBox.Text = "" Then
            Exit Sub
        End If
        If NomeTextBox.Text <> "" Then
            Button1.Enabled = True
        End If

    End Sub

    Private Sub recarrega()

        Me.TfuncionariosTableAdapter.Fill(Me.SistemaDataSet.tfuncionarios)
        Me.TfuncionariosBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row. The move to the new row stops at its blank admission
        ' date, which the picker can't show (it keeps its date): each field is then shown from the new row.
        Try
            Me.TfuncionariosBindingSource.MoveLast()
        Catch
        End Try
        LeCampos(Me.TfuncionariosBindingSource)
        NomeTextBox.Select()
        If NomeTextBox.Text = "" Then
            Exit Sub
        End If
        If NomeTextBox.Text <> "" Then
            Button1.Enabled = True
        End If
    End Sub

    Private Sub SalárioTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalárioTextBox.LostFocus


    End Sub

    Private Sub SalárioTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SalárioTextBox.TextChanged


    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salvar.Click
        ' An empty name blocks saving with an error message, but a name of only spaces passes.
        If NomeTextBox.Text <> "" Then
        Me.Validate()
        GravaCampos(Me.TfuncionariosBindingSource)
        ' EndEdit must come before UpdateAll; otherwise the pending new row is not committed to
        ' the table and is not inserted.
        Me.TfuncionariosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            Dim msg As MsgBoxResult
            msg = MsgBox("Funcionário " & NomeTextBox.Text & " Cadastrado no Sistema.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            NomeTextBox.Text = ""
            CargoTextBox.Text = ""
            EnderecoTextBox.Text = ""
            MaskedTextBox1.Text = ""
            AdmissaoDateTimePicker.Text = ""
            SalárioTextBox.Text = ""
            NomeTextBox.Select()
            Button1.Enabled = True
            ' Reloads the table and adds a fresh blank row for the next employee.
            Call recarrega()

        Else
            Dim msg As MsgBoxResult
            msg = MsgBox("Insira Um Nome Para o Funcionário Antes de Salvar.", MsgBoxStyle.Critical, "Zenretor Sistema de Gerenciamento")
            NomeTextBox.Select()
        End If

    End Sub

    ''' <summary>
    ''' ControlBox is off, so this button is the only way to close the window, and the
    ''' administration screen's employee and user lists are refreshed only here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.TfuncionariosTableAdapter.Fill(frmAdm.SistemaDataSet.tfuncionarios)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()
    End Sub

    Private Sub AdmissaoDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdmissaoDateTimePicker.ValueChanged

    End Sub
End Class
