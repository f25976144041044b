' Lets the user look up received-goods records by product, post a stock write-off against the
' selected record and save it. On load, the table is filled and the detail controls stay hidden. A
' search fills the table by product and then shows either the grid and detail group or a not-found
' label. Confirming checks the quantity, updates the bound text boxes, saves through the binding
' source and TableAdapterManager, then calls recarrega to reset. Closing the form, whether by the
' window or by Button3, refills frmAdm's tables and calls its calcularColunasEstoque so it sees
' the new stock.
Imports System.Data.Odbc
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms

Public Class produto

    Private Sub TrecebermercadoriasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the focused control's pending value, EndEdit pushes the bound fields
        ' into the current row, and only then does UpdateAll write the changed tables.
        Me.Validate()
        Me.TrecebermercadoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    ''' <summary>
    ''' Refills both this form's and frmAdm's tables and resets every control, so frmAdm reflects
    ''' saved write-offs and the form reopens in its initial hidden state.
    ''' </summary>
    Private Sub produto_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)
        confirmarexclusao.Enabled = False
        Label7.Visible = False
        Label5.Visible = False
        TrecebermercadoriasDataGridView.Visible = False
        ProdutorecebidoToolStripTextBox.Text = ""
        GroupBox2.Visible = False
        QuantBaixa.Text = 0

        frmAdm.calcularColunasEstoque()
    End Sub
    Private Sub produto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        ' Mono's tool strip gives a hosted text box the width of its text (an empty one none): the search box keeps its own.
        ProdutorecebidoToolStripTextBox.TextBox.MinimumSize = New Size(180, 0)
        ProdutorecebidoToolStripTextBox.TextBox.MaximumSize = New Size(180, 0)
        confirmarexclusao.Enabled = False
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        TrecebermercadoriasDataGridView.Visible = False
        Label5.Visible = False
        Label7.Visible = False
        GroupBox2.Visible = False
        QuantBaixa.Text = 0
    End Sub
    ''' <summary>
    ''' With an empty search box no query runs, but the row-count check below still does.
    ''' </summary>
    Private Sub FillByProdToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByProdToolStripButton.Click
        If ProdutorecebidoToolStripTextBox.Text <> "" Then
            confirmarexclusao.Enabled = True
            TrecebermercadoriasDataGridView.Visible = True
            Label5.Visible = True
            GroupBox2.Visible = True
            Label7.Visible = False

            Try
                Me.TrecebermercadoriasTableAdapter.FillByProd(Me.SistemaDataSet.trecebermercadorias, ProdutorecebidoToolStripTextBox.Text)
            Catch ex As System.Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        End If

        ' Runs whether or not a search ran; a result with no rows disables confirmation and shows
        ' Label7 in place of the grid and detail group.
        If TrecebermercadoriasDataGridView.RowCount < 1 Then
            confirmarexclusao.Enabled = False
            Label5.Visible = False
            Label7.Visible = True
            GroupBox2.Visible = False
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Clears the search box, hides the results and refills the table using the now empty text as
    ''' the product filter.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        confirmarexclusao.Enabled = False
        Label7.Visible = False
        Label5.Visible = False
        TrecebermercadoriasDataGridView.Visible = False
        ProdutorecebidoToolStripTextBox.Text = ""
        GroupBox2.Visible = False

        Try
            Me.TrecebermercadoriasTableAdapter.FillByProd(Me.SistemaDataSet.trecebermercadorias, ProdutorecebidoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Refreshes and resets like FormClosing, then Close raises FormClosing, so that refresh runs a
    ''' second time.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)

        confirmarexclusao.Enabled = False
        Label7.Visible = False
        Label5.Visible = False
        TrecebermercadoriasDataGridView.Visible = False
        ProdutorecebidoToolStripTextBox.Text = ""
        GroupBox2.Visible = False
        QuantBaixa.Text = 0

        frmAdm.calcularColunasEstoque()
        Me.Close()
    End Sub

    Private Sub confirmarexclusao_Click(sender As Object, e As EventArgs) Handles confirmarexclusao.Click
        ' An empty field becomes "0", so it passes the check below as a zero-quantity write-off.
        If QuantBaixa.Text = "" Then
            QuantBaixa.Text = 0
        End If
        Dim quantidadeInformada As Double
        ' The negated comparison also rejects NaN, because NaN >= 0 is False.
        If Not Double.TryParse(QuantBaixa.Text, quantidadeInformada) OrElse Not (quantidadeInformada >= 0) Then
            MsgBox("A Quantidade Informada Para a Baixa de Estoque é Inválida." & vbLf & "Informe Um Número Igual ou Maior Que Zero.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
            Exit Sub
        End If
        ' Example: with 10 in stock and 12 entered, the message caps the write-off at 10 and
        ' nothing is saved.
        If CType(QuantBaixa.Text, Double) > CType(QuantdadeestoqueTextBox.Text, Double) Then
            MsgBox("A Baixa de Estoque Não Será Realizada, Pois Não Existem Quantidades Suficientes Deste Produto no Estoque." & vbLf & "A Quantidade Informada Para Este Produto, Deve Ser de no Máximo " & QuantdadeestoqueTextBox.Text & " peças.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
        Else
            intPerguntae = MsgBox("Tem Certeza de Que Quer Executar a Baixa de Estoque no Produto " & ProdutorecebidoTextBox.Text & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Zenretor - Sistema de Gerenciamento")
            If intPerguntae = MsgBoxResult.Yes Then
                ' Write-off value is purchase price times quantity: 2.5 × 4 gives 10.
                valorbaixa.Text = CType(PrecocompraTextBox.Text, Double) * CType(QuantBaixa.Text, Double)
                quantnova.Text = CType(QuantdadeestoqueTextBox.Text, Double) - CType(QuantBaixa.Text, Double)
                ' Writing the new stock into the bound text box is what carries it into the row;
                ' with 10 in stock and 4 written off, both boxes get 6.
                QuantdadeestoqueTextBox.Text = CType(QuantdadeestoqueTextBox.Text, Double) - CType(QuantBaixa.Text, Double)
                Dim baixaAtual As Double
                Dim soma As Double
                ' BaixaTextBox holds the running total of write-offs; the String + Double below
                ' adds numerically, so a prior 3 plus 4 stores 7.
                baixaAtual = BaixaTextBox.Text
                soma = QuantBaixa.Text + baixaAtual
                BaixaTextBox.Text = soma
                ' These edits must reach the row before UpdateAll runs, or the save would leave
                ' the database with the old stock and total.
                Me.Validate()
                GravaCampos(Me.TrecebermercadoriasBindingSource)
                Me.TrecebermercadoriasBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
                ' Reads from quantnova and valorbaixa, because recarrega clears the stock field
                ' right after.
                MsgBox("Baixa de Estoque CONFIRMADA Pelo Administrador do Sistema." & vbLf & "Veja os Dados da Baixa de Estoque:" & vbLf & vbLf & "Produto: " & ProdutorecebidoTextBox.Text & vbLf & "Quantidade Após a Baixa: " & quantnova.Text & " No Estoque" & vbLf & "Valor da Baixa de Estoque: RS " & valorbaixa.Text, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
                recarrega()
            Else
                MsgBox("A Baixa de Estoque Foi CANCELADA Pelo Administrador do Sistema.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
            End If
        End If
    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
    End Sub
    ''' <summary>
    ''' Clears the quantity fields and restores the pre-search layout, then refills the table using
    ''' the cleared search text as the product filter.
    ''' </summary>
    Private Sub recarrega()
        QuantdadeestoqueTextBox.Text = ""
        QuantBaixa.Text = ""
        BaixaTextBox.Text = ""

        confirmarexclusao.Enabled = False
        Label7.Visible = False
        Label5.Visible = False
        TrecebermercadoriasDataGridView.Visible = False
        ProdutorecebidoToolStripTextBox.Text = ""
        GroupBox2.Visible = False

        Try
            Me.TrecebermercadoriasTableAdapter.FillByProd(Me.SistemaDataSet.trecebermercadorias, ProdutorecebidoToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
    End Sub
    Private Sub TrecebermercadoriasDataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TrecebermercadoriasDataGridView.CellContentClick

    End Sub

End Class
