' Runs the checkout screen of a cash register form. Load fills the data tables, hides the
' countdown and grid controls, and seeds two label-based counters. Timer_2 and Timer_3 count those
' labels down to warn the operator and then end the program. Keystrokes in the product name box
' drive the sale: searches, clearing the item, totalling the sale and closing the register. The
' `somado` label is shared state: whenever it is visible, the code treats the sale as open.
Partial Public Class FormCaixa
    Inherits System.Windows.Forms.Form

    Private Sub FormCaixa_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Inicialmente oculta o label que exibe o tempo limite do Caixa
        Label_24.Visible = False
        Label_23.Visible = False
        DataGridView1.Visible = False
        FillByProdToolStrip.Visible = False
        Label13.Visible = False
        ' Conf1 is filled and handed to LeCampos before the other tables are loaded, so that
        ' routine sees the configuration rows.
        Me.Conf1TableAdapter.Fill(Me.SistemaDataSet.conf1)
        LeCampos(Me.Conf1BindingSource)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.ConfTableAdapter.Fill(Me.SistemaDataSet.conf)
        Me.TprodutosTableAdapter.Fill(Me.SistemaDataSet.tprodutos)
        Me.TprodutosTableAdapter.Fill(Me.SistemaDataSet.tprodutos)

        ' An empty total is replaced by "0" so the numeric comparison below has a value to
        ' convert.
        If (somado.Text = "") Then
            somado.Text = "0"
        Else
            somado.Text = somado.Text
        End If

        ' A zero total hides `somado`; the F12 branch later reads that visibility to decide
        ' whether a sale is still open.
        If (somado.Text = 0) Then
            somado.Visible = False
        Else
            somado.Visible = True
        End If

        Label9.Text = "Operador(a) de Caixa: " & StrConv(strLogin, VbStrConv.ProperCase)
        Me.txtendereco.Text = Me.EstabelecimentoTextBox.Text
        Me.codigodoproduto.Focus()

        Dim r As New Random()

        ' `Random.Next` excludes its upper bound, so x falls between 60 and 185.
        Dim x As Integer = r.Next(60, 186)
        Me.Label_11.Text = x
        ' 900 ticks make up the trial countdown that Timer_2 decrements.
        Me.Label_22.Text = 900
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub


    Private Sub Timer_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_3.Tick
        ' The label text is converted to a number, decremented and written back, so the label
        ' itself holds the counter.
        Label_23.Text = Label_23.Text - 1

        ' Starting from 60, this matches on the 61st tick. `End` then terminates the whole process
        ' at once, open sale or not.
        If (Label_23.Text = "-1") Then
            Label_23.Text = Microsoft.VisualBasic.TimeString
            Microsoft.VisualBasic.TimeString.TrimEnd()
            Label_23.Text = "0"

            End
        End If


    End Sub

    Private Sub idcaixa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub


    Private Sub Timer_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_2.Tick
        ' Starting at 900, the third tick reaches 897 and shows the trial notice. Reaching 60
        ' opens the final 60-tick countdown on Timer_3.
        Label_22.Text = Label_22.Text - 1

        If (Label_22.Text = 897) Then
            MsgBox("Este Sistema é uma cópia de Testes. Por isso, a cada vez que for iniciado, funcionará por apenas 15 minutos." & Chr(10) &
                   " Compre o Sistema para retirar as limitações.", vbInformation, "Zenretor - Sistema de Gerenciamento")
        End If

        If (Label_22.Text = 60) Then
            MsgBox("Caso exista venda aberta, você tem 60 segundos para concluir." & Chr(10) &
                   "O Sistema fechará após 60 segundos!", vbInformation, "Zenretor - Sistema de Gerenciamento")
            Label_23.Visible = True
            Label_24.Visible = True
            Label_23.Text = 60
            Timer_3.Start()
        End If

        ' Once the counter passes below zero it is forced back to "0", so from then on it
        ' alternates between 0 and -1 instead of falling further.
        If (Label_22.Text = "-1") Then
            Label_22.Text = Microsoft.VisualBasic.TimeString
            Microsoft.VisualBasic.TimeString.TrimEnd()
            Label_22.Text = "0"
        End If
    End Sub

    Private Sub nomedoproduto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nomedoproduto.Click
        Me.codigodoproduto.Select()

    End Sub

    Private Sub nomedoproduto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles nomedoproduto.KeyDown
        If e.KeyCode = Keys.Enter Then
            MsgBox("   Ops... Produto Não Localizado!   ", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

        End If

        ' After the stock lookup dialog closes, focus goes to quantity only if the dialog left a
        ' product code; otherwise it stays on the code field.
        If e.KeyCode = Keys.F2 Then
            Me.codigodoproduto.Select()
            Me.codigodoproduto.Focus()
            FormConsultaEstoque.ShowDialog()
            If (Me.codigodoproduto.Text = "") Then
                Me.codigodoproduto.Select()
                Me.codigodoproduto.Focus()
            Else
                Me.quantidade.Select()
                Me.quantidade.Focus()
            End If



        End If

        If e.KeyCode = Keys.F5 Then
            DataGridView1.Visible = True
            DataGridView1.Select()
            DataGridView1.Focus()
        End If

        If e.KeyCode = Keys.F7 Then
            FormConsultaPreco.ShowDialog()


        End If

        ' F9 clears every field of the current item and returns focus to the name box. It does not
        ' touch the running total or the list.
        If e.KeyCode = Keys.F9 Then
            Me.nomedoproduto.Text = ""
            Me.precounitario.Text = ""
            Me.subtotal.Text = ""
            Me.valortotal.Text = ""
            Me.codigodoproduto.Text = ""
            Me.quantidade.Text = ""
            Me.taxa.Text = ""
            Me.desconto.Text = ""
            Me.idprod.Text = ""
            Me.nomedoproduto.Select()
            Me.nomedoproduto.Focus()
        End If

        ' Blanking the product code before calling flivre sets up a free-price item.
        If e.KeyCode = Keys.L Then
            'preço liberado
            Me.codigodoproduto.Text = ""
            flivre()

        End If

        If e.KeyCode = Keys.F8 Then


            formPrepacao.Show()
            ' The main form is disabled while the preparation form stays open modelessly, so the
            ' operator cannot use the register until it is enabled again.
            Me.Enabled = False

        End If


        If e.KeyCode = Keys.F10 Then
            btnf10()
        End If

        If e.KeyCode = Keys.F12 Then

            ' Closing the register is allowed only when no sale is open, that is, when `somado` is
            ' hidden.
            If (somado.Visible = False) Then
                formFecharSistema.ShowDialog()
            Else
                MsgBox("Existe Uma Venda Aberta no Sistema!" & Chr(10) &
                       "Para Encerrar o Caixa, Conclua ou Cancela a Venda.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                Me.codigodoproduto.Select()

            End If

        End If

        If e.KeyCode = Keys.F1 Then
            ' calcular o total da listview (Valor total dos produtos vendidos)
            ' e alterar o valor no campo venda acima.

            If valortotal.Text = "R$ 0,00" Then
                MsgBox("Nada Foi Alterado, Pois o Sistema Já Gerou Uma Venda Anteriormente. Basta Adicionar Itens.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                ListBox1.Focus()
            End If
            Dim total As Decimal = 0
            Dim lvi As ListViewItem
            For Each lvi In ListView1.Items
                ' For each row, column 5 is added only if column 4 holds a number; otherwise 0 is
                ' added.
                total += IIf(IsNumeric(lvi.SubItems(4).Text), lvi.SubItems(5).Text, 0)
            Next

            ' The raw total goes to Label8, and the currency text flows through TextBox1 into
            ' `somado` and `valortotal`. For example, items 10 and 5,50 give 15,50, shown as "R$
            ' 15,50".
            Dim valorformatado As String = total.ToString("C")
            Me.Label8.Text = CStr(total)
            Me.TextBox1.Text = CStr(valorformatado)

            Me.somado.Text = Me.TextBox1.Text
            Me.valortotal.Text = Me.somado.Text


            If somado.Text = "R$ 0,00" Then

                Me.codigodoproduto.Focus()
                Me.codigodoproduto.Select()
            Else
                MsgBox("Exixte Uma Venda Aberta! Cancele ou Conclua a Venda Atual." & vbLf &
                       "O Valor da Venda Atual é de: " & somado.Text, MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                Me.codigodoproduto.Focus()
                Me.codigodoproduto.Select()
            End If

        End If
    End Sub

    Private Sub subtotal_TextChanged(sender As Object, e As EventArgs) Handles subtotal.TextChanged

    End Sub

    Private Sub precounitario_TextChanged(sender As Object, e As EventArgs) Handles precounitario.TextChanged
        ' Example: quantity "3" and price "2,5" reformat the price as "R$ 2,50" and set the
        ' subtotal to "R$ 7,50". Writing the formatted price raises this handler again, which
        ' recomputes the subtotal from the formatted text.
        If quantidade.Text <> "" And precounitario.Text <> "" Then
            Dim valorconvertido As Double = precounitario.Text
            Dim valorformatado As String = valorconvertido.ToString("C")
            precounitario.Text = valorformatado
            Dim calculo As Double = (quantidade.Text * precounitario.Text)
            Dim resultado As String = calculo.ToString("C")
            subtotal.Text = resultado
        Else
            subtotal.Text = "R$0,00"
        End If


    End Sub
End Class
