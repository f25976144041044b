''' <summary>
''' Lists received-goods records from the trecebermercadorias table of SistemaDataSet in a grid and
''' narrows them by product, invoice number or barcode through table-adapter queries that refill
''' that same table. Each search path, whether a button or Enter in its text box, ends by showing
''' the editar button only when the grid holds rows. Editing copies a grid cell value into TextBox1,
''' whose TextChanged handler mirrors each change into produtoEd.TextBox1. It then opens produtoEd
''' modally and reloads the full table afterwards. TextBox1 is reset to the fixed text "sv" on load,
''' after editing and on close, so produtoEd receives that text outside an edit.
''' </summary>
Public Class festoqueNativo

    Private Sub TrecebermercadoriasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Order matters: Validate commits the focused control's pending value, EndEdit pushes the
        ' current row's edit into the dataset table, and only then can UpdateAll write the
        ' dataset's changes. Skipping a step can leave the last edit unsaved.
        Me.Validate()
        Me.TrecebermercadoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub festoqueNativo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing


    End Sub

    Private Sub festoque_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Loads every row before the first display.
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)

        ' Setting TextBox1 fires TextBox1_TextChanged, so produtoEd.TextBox1 also gets "sv" here.
        TextBox1.Text = "sv"
    End Sub
    Private Sub recarrega()
        ' Refills the whole table without a filter, which replaces the result of any earlier
        ' search.
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Resets the edit state first. Assigning "sv" reaches produtoEd through
        ' TextBox1_TextChanged before the table is reloaded and the form closes.
        editar.Visible = False
        TextBox1.Text = "sv"
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.Close()

    End Sub
    Private Sub StatusTextBox_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub FillByProdutoToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' Replaces the table's rows with the product query's result for the toolbar text. If
            ' the query fails, the error text is shown in a message box.
            Me.TrecebermercadoriasTableAdapter.FillByProduto(Me.SistemaDataSet.trecebermercadorias, Me.ProdutorecebidoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub btnPesquisarProd_Click(sender As System.Object, e As System.EventArgs) Handles btnPesquisarProd.Click


        Try
            Me.TrecebermercadoriasTableAdapter.FillByProduto(Me.SistemaDataSet.trecebermercadorias, Me.ProdutorecebidoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        ' RowCount.ToString gives text that VB converts back to a number for the comparison. For
        ' example, 3 rows give "3", 3 >= 1 is true and editar appears, while 0 rows hide it. This
        ' check runs even after the query threw.
        If (TrecebermercadoriasDataGridView.RowCount.ToString >= 1) Then
            editar.Visible = True
        Else
            editar.Visible = False
        End If

    End Sub

    Private Sub ProdutorecebidoToolStripLabel_Click(sender As System.Object, e As System.EventArgs) Handles ProdutorecebidoToolStripLabel.Click


    End Sub

    Private Sub ProdutorecebidoToolStripTextBox_Click(sender As System.Object, e As System.EventArgs) Handles ProdutorecebidoToolStripTextBox.Click

    End Sub

    Private Sub ProdutorecebidoToolStripTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ProdutorecebidoToolStripTextBox.KeyDown
        ' Key code 13 is Enter, so Enter in the product box runs the same search as
        ' btnPesquisarProd.
        If e.KeyCode = 13 Then
            Call entrarEnter()

        End If

    End Sub
    ''' <summary>
    ''' Repeats btnPesquisarProd_Click line for line, so a change to one search path must be copied
    ''' to the other to keep the button and Enter alike.
    ''' </summary>
    Private Sub entrarEnter()
        Try
            Me.TrecebermercadoriasTableAdapter.FillByProduto(Me.SistemaDataSet.trecebermercadorias, Me.ProdutorecebidoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        If (TrecebermercadoriasDataGridView.RowCount.ToString >= 1) Then
            editar.Visible = True
        Else
            editar.Visible = False
        End If
    End Sub

    Private Sub btnlimpar_Click(sender As System.Object, e As System.EventArgs) Handles btnlimpar.Click

        ' Hidden because the list is about to become unfiltered rather than a search result.
        editar.Visible = False
        ProdutorecebidoToolStripTextBox.Text = ""
        Nota_fiscalToolStripTextBox.Text = ""
        CodbarrasToolStripTextBox.Text = ""
        ' Reloads every row after the three filter boxes are emptied.
        Call recarrega()
        ' Returns the cursor to the product box for the next search.
        Me.ProdutorecebidoToolStripTextBox.Focus()

    End Sub


    Private Sub PequisarNotaToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            ' Runs the invoice query but, unlike btnpnota_Click, leaves editar's visibility
            ' unchanged.
            Me.TrecebermercadoriasTableAdapter.PequisarNota(Me.SistemaDataSet.trecebermercadorias, Me.Nota_fiscalToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PCodbarrasToolStripButton_Click(sender As System.Object, e As System.EventArgs)

        Try
            ' Runs the barcode query without updating editar's visibility.
            Me.TrecebermercadoriasTableAdapter.pCodbarras(Me.SistemaDataSet.trecebermercadorias, Me.CodbarrasToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub btnpnota_Click(sender As System.Object, e As System.EventArgs) Handles btnpnota.Click

        Try
            ' Filters by the invoice text through PequisarNota, and the row check below then sets
            ' editar's visibility.
            Me.TrecebermercadoriasTableAdapter.PequisarNota(Me.SistemaDataSet.trecebermercadorias, Me.Nota_fiscalToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        If (TrecebermercadoriasDataGridView.RowCount.ToString >= 1) Then
            editar.Visible = True
        Else
            editar.Visible = False
        End If

    End Sub

    Private Sub btnPesquisarCod_Click(sender As System.Object, e As System.EventArgs) Handles btnPesquisarCod.Click
        Try
            ' Filters by the barcode text through pCodbarras, and the row check below then sets
            ' editar's visibility.
            Me.TrecebermercadoriasTableAdapter.pCodbarras(Me.SistemaDataSet.trecebermercadorias, Me.CodbarrasToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        If (TrecebermercadoriasDataGridView.RowCount.ToString >= 1) Then
            editar.Visible = True
        Else
            editar.Visible = False
        End If

    End Sub

    Private Sub TrecebermercadoriasDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Nota_fiscalToolStripTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Nota_fiscalToolStripTextBox.KeyDown
        ' Enter in the invoice box runs entrarEnter1, which matches btnpnota_Click.
        If e.KeyCode = 13 Then
            Call entrarEnter1()

        End If
    End Sub
    Private Sub entrarEnter1()
        Try
            Me.TrecebermercadoriasTableAdapter.PequisarNota(Me.SistemaDataSet.trecebermercadorias, Me.Nota_fiscalToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        If (TrecebermercadoriasDataGridView.RowCount.ToString >= 1) Then
            editar.Visible = True
        Else
            editar.Visible = False
        End If
    End Sub

    Private Sub CodbarrasToolStripTextBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles CodbarrasToolStripTextBox.KeyDown
        ' Enter in the barcode box runs entrarEnter2, which matches btnPesquisarCod_Click.
        If e.KeyCode = 13 Then
            Call entrarEnter2()

        End If
    End Sub
    Private Sub entrarEnter2()
        Try
            Me.TrecebermercadoriasTableAdapter.pCodbarras(Me.SistemaDataSet.trecebermercadorias, Me.CodbarrasToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        If (TrecebermercadoriasDataGridView.RowCount.ToString >= 1) Then
            editar.Visible = True
        Else
            editar.Visible = False
        End If
    End Sub

    Private Sub Nota_fiscalToolStripTextBox_Click(sender As System.Object, e As System.EventArgs) Handles Nota_fiscalToolStripTextBox.Click


    End Sub

    Private Sub CodbarrasToolStripTextBox_Click(sender As System.Object, e As System.EventArgs) Handles CodbarrasToolStripTextBox.Click

    End Sub
    Private Sub editar_Click(sender As System.Object, e As System.EventArgs) Handles editar.Click
        ' The chosen row is used. Cells(4) is the fifth grid column in
        ' AddRange order, the barcode column, so moving columns changes which value the dialog
        ' gets. This needs at least one row, which is why editar is shown only after a search that
        ' returns rows.
        TrecebermercadoriasDataGridView.CurrentCell = TrecebermercadoriasDataGridView.CurrentRow.Cells(4)
        TrecebermercadoriasDataGridView.CurrentCell.Selected = True
        ' Setting TextBox1 fires TextBox1_TextChanged, which hands the cell value to produtoEd
        ' before the dialog opens.
        TextBox1.Text = Convert.ToString(TrecebermercadoriasDataGridView.CurrentCell.Value)
        ' ShowDialog blocks until produtoEd closes, so the reload and resets below run only after
        ' editing ends.
        produtoEd.ShowDialog()
        ' Reloads the unfiltered table so changes made in produtoEd appear. The filters are then
        ' cleared and TextBox1 returns to "sv", which also reaches produtoEd.
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        TextBox1.Text = "sv"
        ProdutorecebidoToolStripTextBox.Text = ""
        Nota_fiscalToolStripTextBox.Text = ""
        CodbarrasToolStripTextBox.Text = ""
        editar.Visible = False
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' Each change to TextBox1, including the "sv" resets, is copied into produtoEd.TextBox1.
        ' Within this class, the chosen grid value reaches the dialog this way and not by direct
        ' assignment.
        produtoEd.TextBox1.Text = TextBox1.Text
    End Sub
End Class
