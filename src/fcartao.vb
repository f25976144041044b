''' <summary>
''' Keeps the card records of the tcartao table: it loads them into SistemaDataSet, shows them
''' through TcartaoBindingSource and leaves the entry fields locked until a new or edit action
''' unlocks them. Saving and deleting follow the same order each time: Validate, then EndEdit, then
''' TableAdapterManager.UpdateAll, so control values reach the row before the database write. The
''' percentage boxes ending in M are the ones checked, and they are divided by 100 into the bound
''' rate fields. Closing through Button1 also refills frmAdm's tables so that form shows the stored
''' data.
''' </summary>
Public Class fcartao

    Private Sub TcartaoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the focused control's value and EndEdit moves it into the row, so
        ' UpdateAll writes the finished edit.
        Me.Validate()
        Me.TcartaoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub fcartao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub fcartao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fields start disabled, so rows can only be browsed until Button3 or Button4 unlocks
        ' them.
        LimitesNaEscala(Me)
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        BandeiraTextBox.Enabled = False
        TipoTextBox.Enabled = False
        TxjurosTextBox.Enabled = False
        TxparceladoTextBox.Enabled = False
        TxjurosMTextBox.Enabled = False
        TxparceladoMTextBox.Enabled = False
    End Sub

    ''' <summary>
    ''' Fetches the rows again after a save or delete, locks the fields and turns Button2 back on,
    ''' because Button4 turns it off while a new row is being entered.
    ''' </summary>
    Private Sub recarrega()

        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        BandeiraTextBox.Enabled = False
        TipoTextBox.Enabled = False
        TxjurosTextBox.Enabled = False
        TxparceladoTextBox.Enabled = False
        TxjurosMTextBox.Enabled = False
        TxparceladoMTextBox.Enabled = False
        Button2.Enabled = True
    End Sub

    Private Sub salvar_Click(sender As System.Object, e As System.EventArgs) Handles salvar.Click
        ' The brand and type must not be empty and both percentage boxes must hold numbers,
        ' otherwise nothing is written.
        If BandeiraTextBox.Text <> "" And TipoTextBox.Text <> "" And IsNumeric(TxjurosMTextBox.Text) And IsNumeric(TxparceladoMTextBox.Text) Then

            ' The rates are typed as percentages and stored as fractions, so typing 3 stores 0.03
            ' and typing 2.5 stores 0.025.
            TxjurosTextBox.Text = TxjurosMTextBox.Text / 100
            TxparceladoTextBox.Text = TxparceladoMTextBox.Text / 100

            Me.Validate()
            ' EndEdit must come after GravaCampos, so whatever it does to the current row is
            ' committed before UpdateAll.
            GravaCampos(Me.TcartaoBindingSource)
            Me.TcartaoBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            ' The message reads the brand before recarrega fetches the rows again and the bound
            ' text can change.
            MsgBox("O Cartão " & BandeiraTextBox.Text & " Foi Cadastrado no Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

            recarrega()
            BandeiraTextBox.Enabled = False
            TipoTextBox.Enabled = False
            TxjurosTextBox.Enabled = False
            TxparceladoTextBox.Enabled = False
            TxjurosMTextBox.Enabled = False
            TxparceladoMTextBox.Enabled = False

        Else
            MsgBox("Erro ao Tentar Cadastrar o Cartão. Informe a Bandeira, o Tipo e as Taxas do Cartão.", MsgBoxStyle.Critical, "Zenretor Sistema de Gerenciamento")

            ' Focus goes back to the first required field after a failed check.
            BandeiraTextBox.Select()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        ' frmAdm keeps its own dataset, so it is refilled here; otherwise it would still show the
        ' rows it had before this form changed them.
        Me.TcartaoTableAdapter.Fill(frmAdm.SistemaDataSet.tcartao)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs)
        BandeiraTextBox.Select()
        BandeiraTextBox.Enabled = True
        TipoTextBox.Enabled = True
        TxjurosTextBox.Enabled = True
        TxparceladoTextBox.Enabled = True
        TxjurosMTextBox.Enabled = True
        TxparceladoMTextBox.Enabled = True
    End Sub

    Private Sub editar_Click(sender As Object, e As EventArgs)
        BandeiraTextBox.Enabled = True
        TipoTextBox.Enabled = True
        TxjurosTextBox.Enabled = True
        TxparceladoTextBox.Enabled = True
        TxjurosMTextBox.Enabled = True
        TxparceladoMTextBox.Enabled = True
        BandeiraTextBox.Select()
    End Sub
    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs)

        intPerguntae = MsgBox("Tem Certeza de Que Deseja Excluir Este Cartão?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Zenretor - Sistema de Gerenciamento")
        ' Answering No closes the form rather than only cancelling the delete.
        If intPerguntae = DialogResult.Yes Then
            TcartaoBindingSource.RemoveCurrent()

            Me.Validate()
            Me.TcartaoBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            MsgBox("Excluído com Suecesso. Esta Ação Não Pode Ser Desfeita.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

        Else
            Me.Close()
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        intPerguntae = MsgBox("Tem Certeza de Que Deseja Excluir o Cartão " & BandeiraTextBox.Text & "?" & vbLf & vbLf & "Clicando em ""Sim"" o Cartão Será Excluído Permanentemente." & vbLf & "Clicando em ""Não"" o Sistema Abortará a Exclusão.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Zenretor - Sistema de Gerenciamento")
        ' The Count check stops RemoveCurrent from running on an empty list. With no rows, even a
        ' Yes answer takes the abort branch.
        If intPerguntae = DialogResult.Yes And TcartaoBindingSource.Count > 0 Then
            ' This message is shown before the removal, while the text box still holds the brand
            ' of the card being deleted.
            MsgBox("O Cartão " & BandeiraTextBox.Text & " Foi Excluído. Esta Ação Não Pode Ser Desfeita, Pois o Sistema Salvou Automaticamente a Ação.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            TcartaoBindingSource.RemoveCurrent()
            Me.Validate()
            Me.TcartaoBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            recarrega()
        Else
            MsgBox("Você Decidiu Abortar a Exclusão, e Por Isso Nada Foi Alterado. O Cartão Permanece Ativo no Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        End If
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The rows are fetched again before the fields unlock, so editing starts from the stored
        ' values of the current row.
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        BandeiraTextBox.Enabled = True
        TipoTextBox.Enabled = True
        TxjurosTextBox.Enabled = True
        TxparceladoTextBox.Enabled = True
        TxjurosMTextBox.Enabled = True
        TxparceladoMTextBox.Enabled = True
        BandeiraTextBox.Select()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The refill comes before AddNew, so the blank row is added to fresh data.
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        Me.TcartaoBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row.
        Me.TcartaoBindingSource.MoveLast()
        ' The type list starts without a choice: picking the type of the card before would change nothing.
        TipoTextBox.SelectedIndex = -1
        BandeiraTextBox.Enabled = True
        TipoTextBox.Enabled = True
        TxjurosTextBox.Enabled = True
        TxparceladoTextBox.Enabled = True
        TxjurosMTextBox.Enabled = True
        TxparceladoMTextBox.Enabled = True
        BandeiraTextBox.Select()
        ' Delete stays off while the new row is unsaved; recarrega turns it back on after a save.
        Button2.Enabled = False
    End Sub

End Class
