''' <summary>
''' Edits and deletes received-goods product rows in the shared dataset, loading either every row or
''' only the rows that match a barcode passed in from festoqueNativo. Load decides which rows to
''' fetch. salvar recomputes stock from the typed quantities and writes all pending changes through
''' TableAdapterManager, and Button2 deletes the current row the same way. After each save or
''' delete, recarrega refills suppliers and products so the grid reflects the database. On closing,
''' the frmAdm tables are refilled and its stock columns recalculated, so the admin form sees the
''' edits.
''' </summary>
Public Class produtoEd
    ''' <summary>
    ''' Validate commits the focused control's text into the binding, EndEdit pushes the pending row
    ''' edit into the DataTable, and only then can UpdateAll write it; in another order the stored
    ''' row would miss the last typed value.
    ''' </summary>
    Private Sub TrecebermercadoriasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TrecebermercadoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    ''' <summary>
    ''' Runs both on the window's close box and after Button1's Me.Close, refreshing frmAdm's
    ''' products and users before its stock columns are recalculated from the refreshed rows.
    ''' </summary>
    Private Sub produtoEd_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        frmAdm.calcularColunasEstoque()
    End Sub

    ''' <summary>
    ''' An empty code passes through both the first If and the Else, so the full table is filled in
    ''' each; "sv" fills the full table; any other value loads only the rows found by barcode.
    ''' </summary>
    Private Sub festoque_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AceitaVazios(TrecebermercadoriasBindingSource)
        TextBox1.Text = festoqueNativo.TextBox1.Text
        If TextBox1.Text = "" Then
            Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
            Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
            Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
            Me.ProdutorecebidoTextBox.Select()


        End If
        If TextBox1.Text <> "sv" And TextBox1.Text <> "" Then
            ' The suppliers are loaded here too, or ComboBox1 is empty and saving clears the product's supplier.
            Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
            Try
                ' Fills the table with just the rows that pCodbarras returns for the code in
                ' TextBox1; a failed query shows the exception text and the form stays open.
                Me.TrecebermercadoriasTableAdapter.pCodbarras(Me.SistemaDataSet.trecebermercadorias, TextBox1.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        Else
            Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
            Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
            Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
            Me.ProdutorecebidoTextBox.Select()
        End If


    End Sub

    Private Sub salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salvar.Click
        ' With an empty bought quantity, recarrega1 writes 0 into the field and execution
        ' continues; the later check then sees 0, fails the greater-than-zero test, and the second
        ' error message appears, so nothing is saved.
        If QuantidadecompradaTextBox.Text = "" Then
            MsgBox("Erro! O Produto Não Foi Inserido no Sistema por Faltar Dados Digitados.")
            recarrega1()
        End If

        Dim data1 As Date
        TrecebermercadoriasDataGridView.Enabled = True
        Dim datacompra As Date = DatacompraDateTimePicker.Value
        Dim validade As Date = ValidadeDateTimePicker.Value
        data1 = Now
        data1 = data1.ToShortDateString()

        ' Copies the supplier picked in ComboBox1 into the bound supplier field so it becomes part
        ' of the row written below.
        FornecedorTextBox.Text = ComboBox1.Text

        ' The text is converted to a number for this comparison. Non-numeric quantities, or zero or
        ' a negative bought quantity, skip the save and show the error below.
        If IsNumeric(Me.QuantidadecompradaTextBox.Text) AndAlso IsNumeric(Me.QuantidadevendidaTextBox.Text) AndAlso Me.QuantidadecompradaTextBox.Text > 0 Then

            ' Stock is derived, never typed: bought minus sold minus written off (the row's baixa), using
            ' VB's implicit text-to-number conversion. For example, 50 bought, 12 sold and 3 written off
            ' gives 35. It must be set before Validate and EndEdit so the bound row gets the new value
            ' before UpdateAll.
            Me.QuantdadeestoqueTextBox.Text = Me.QuantidadecompradaTextBox.Text - Me.QuantidadevendidaTextBox.Text - Me.TrecebermercadoriasBindingSource.Current("baixa")

            Me.Validate()
            ' GravaCampos runs after Validate and before EndEdit, so anything it sets on the
            ' current row is still inside the edit that UpdateAll persists.
            GravaCampos(Me.TrecebermercadoriasBindingSource)
            Me.TrecebermercadoriasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            MsgBox("Sucesso! O Produto Editado Agora Está Ativo no Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            ' Refills from the database so the grid shows the values just saved.
            recarrega()

        Else
            MsgBox("Erro! O Produto Não Foi Editado no Sistema. Verifique os Dados Digitados.")
        End If

    End Sub
    Private Sub recarrega()
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.ProdutorecebidoTextBox.Select()

    End Sub
    ''' <summary>
    ''' Same refill as recarrega, then resets the bought quantity to 0, which is what makes salvar's
    ''' numeric check reject the save that follows.
    ''' </summary>
    Private Sub recarrega1()
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.ProdutorecebidoTextBox.Select()
        Me.QuantidadecompradaTextBox.Text = 0
    End Sub

    ''' <summary>
    ''' Refreshes this form's and frmAdm's tables, then Close raises FormClosing, which refills them
    ''' once more and recalculates frmAdm's stock columns.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        Me.Close()
    End Sub

    Private Sub StatusTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusTextBox.TextChanged

    End Sub

    Private Sub TrecebermercadoriasDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TrecebermercadoriasDataGridView.CellContentClick

    End Sub

    Private Sub EmpresaComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmpresaComboBox.SelectedIndexChanged

    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub QuantidadecompradaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuantidadecompradaTextBox.TextChanged


    End Sub

    Private Sub PrecovendaTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrecovendaTextBox.Enter
    End Sub

    Private Sub PrecovendaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrecovendaTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Stock is recomputed by salvar on every save, so clicking the field explains that and moves
    ''' focus to the bought quantity instead of letting the value be typed.
    ''' </summary>
    Private Sub QuantdadeestoqueTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuantdadeestoqueTextBox.Click

        MsgBox("A Quantidade em Estoque Não Pode Ser Alterada Diretamente Aqui." & vbLf & "Altere a QUANTIDADE COMPRADA. Desta Forma, o Sistema Recalculará Automaticamente o Estoque.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        QuantidadecompradaTextBox.Select()

    End Sub

    Private Sub QuantdadeestoqueTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuantdadeestoqueTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' RemoveCurrent marks the current row deleted, and UpdateAll sends the deletion to the
    ''' database at once, with no confirmation step.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.TrecebermercadoriasBindingSource.RemoveCurrent()
        Me.Validate()
        Me.TrecebermercadoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
        MsgBox("O Produto Foi Apagado no Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        recarrega()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox1.Text = festoqueNativo.TextBox1.Text
        If TextBox1.Text <> "sv" Then
            Dim valor As String
            Dim row As DataGridViewRow

            valor = 0
            ' valor counts alongside the For Each so that Rows(valor) is the same row; every row
            ' whose first cell equals the code is selected, and the current cell ends on the last
            ' match.
            For Each row In TrecebermercadoriasDataGridView.Rows
                If TrecebermercadoriasDataGridView.Rows(valor).Cells(0).Value = TextBox1.Text Then
                    TrecebermercadoriasDataGridView.CurrentCell = TrecebermercadoriasDataGridView.Rows(valor).Cells(0)
                    TrecebermercadoriasDataGridView.CurrentCell.Selected = True
                End If
                valor = valor + 1
            Next
        End If
    End Sub

End Class
