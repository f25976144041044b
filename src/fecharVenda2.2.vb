' Handles the keyboard shortcuts of a sale-closing form, where the operator picks a payment method
' while focus is in the received-amount box. F1 and F4 only set the payment label and return
' focus, F5 only shows a message, and Enter and Ctrl hand off to recalculation helpers. F2
' (credit) and F3 (debit) open the modal parcelas or parcela1 dialog and show a zero-change panel.
' They then write the sale to tvendas, its payments to tvendas2 and receivables to tcontas, all
' tagged with gravaid, and print a receipt. Both dialogs must leave the instalment count, or -1,
' in their TextBox1, which is read after ShowDialog returns.
Partial Public Class fecharVenda2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every payment key passes through this single handler; the checks are separate Ifs, but one
    ''' event carries one KeyCode, so at most one payment branch runs.
    ''' </summary>
    Private Sub txtrecebido_KeyDown(sender As Object, e As KeyEventArgs) Handles txtrecebido.KeyDown

        If e.KeyCode = Keys.Escape Then
            ' Escape closes the form only when nothing has been typed in the received field;
            ' otherwise the key is ignored.
            If txtrecebido.Text = "" Then

                Me.Close()

                lbltroco.Text = ""

            End If
        End If

        ' Ctrl and Enter start the two recalculation paths defined at the end of the class.
        If e.KeyCode = Keys.ControlKey Then calculaSem()
        If e.KeyCode = Keys.Enter Then calcula()

        ' F1 and F4 only label the payment type and put the cursor back in the received field;
        ' nothing is saved by these keys.
        If e.KeyCode = Keys.F1 Then

            txtformapagamento.Text = "Dinheiro"

            txtrecebido.Select()
            txtrecebido.Focus()

        End If

        ' Credit: ShowDialog blocks, so parcelas.TextBox1 is read only after the operator closes
        ' the dialog; it then holds the chosen number of instalments, or -1 when the choice was
        ' abandoned, in which case volta runs and nothing is recorded.
        If e.KeyCode = Keys.F2 Then
            txtformapagamento.Text = "Crédito"

            parcelas.ShowDialog()
            If parcelas.TextBox1.Text = -1 Then

                volta()

            Else

                ' The received field becomes read-only and change is fixed at R$ 0,00, because
                ' txtrecebido is set below to exactly the sale value.
                txtrecebido.BorderStyle = BorderStyle.None
                txtrecebido.ReadOnly = True

                txttroco.Visible = True
                txttroco.Text = "R$ 0,00"
                txtvalor.ForeColor = Color.Red

                GroupBox1.Visible = False
                Panel1.Visible = True
                lbltroco.Visible = True
                lbltroco.Text = "Troco:"
                Panel6.Visible = True

                ' The text is compared numerically. The fee percentage later deducted in tcontas
                ' comes from TextBoxJP when more than one instalment is chosen and from TextBoxJN
                ' for a single one.
                If parcelas.TextBox1.Text > 1 Then

                    TextBox1.Text = parcelas.TextBoxJP.Text

                Else

                    TextBox1.Text = parcelas.TextBoxJN.Text

                End If

                TextBox2.Text = parcelas.TextBox2.Text

                ' The string-to-Double conversion and ToString("C") both follow the current
                ' culture, e.g. 100 becomes R$ 100,00 under a Brazilian culture.
                Dim somar As Double = txtvalor1.Text

                txtrecebido.Text = somar.ToString("C")

                '_____GRAVA DADOS NA TABELA tvendas NO BANCO DE DADOS _____
                Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)

                ' One tvendas row is added per sale; its id and cancel id both take gravaid, the
                ' same value copied into every tvendas2 and tcontas row of this sale.
                Me.TvendasBindingSource.AddNew()

                IdvendaTextBox.Text = gravaid.Text

                DataDateTimePicker.Text = Today
                ValorTextBox.Text = txtvalor1.Text
                StatusTextBox.Text = "Fechado"
                NcaixaTextBox.Text = txtncaixa.Text
                OperadorTextBox.Text = txtoperador.Text
                FormapagamentoTextBox.Text = txtformapagamento.Text
                ParcelasTextBox.Text = parcelas.TextBox1.Text

                PrevisaorecebimentoTextBox.Text = Today
                IdcancelaTextBox.Text = gravaid.Text

                'FAZ CALCULO PARA DIVIDIR O VALOR TOTAL DA VENDA PELO NUMERO DE PARCELAS PARA
                '_____DAR O VALOR DE CADA PARCELA _____

                '_____PEGA VALOR DO NUMERO DE PARCELAS_____
                Dim vlam As String = parcelas.TextBox1.Text

                Dim DataAgora = Today
                Dim DataMenorQue = DataAgora

                ' Adding a number to a numeric string is arithmetic, not concatenation: with vlam
                ' "3", MCondicao is 4 and operacao runs 1, 2, 3, so the loop writes exactly one
                ' tvendas2 and one tcontas row per instalment.
                Dim MCondicao As String = vlam + 1
                Dim operacao As String = 1
                ' The split is not rounded here. 100 over 3 gives 33.333…, and FormatNumber turns
                ' each instalment into 33.33, except the first, which takes the remainder (33.34).
                Dim valortotal As String = ValorTextBox.Text / vlam

                ' Each pass refills tvendas2 and tcontas, adds a new row to each and ends with
                ' UpdateAll, so each instalment is saved before the next one is built.
                Do While CDbl(MCondicao) > CDbl(operacao)

                    Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)

                    Me.Tvendas2BindingSource.AddNew()

                    ValorTextBox1.Text = FormatNumber(valortotal, 2)
                    If CDbl(operacao) = 1 Then ValorTextBox1.Text = FormatNumber(CDbl(ValorTextBox.Text) - CDbl(ValorTextBox1.Text) * (CDbl(vlam) - 1), 2)
                    StatusTextBox1.Text = "Fechado"
                    NcaixaTextBox1.Text = txtncaixa.Text
                    OperadorTextBox1.Text = OperadorTextBox.Text
                    FormapagamentoTextBox1.Text = "Crédito"
                    IdcancelaTextBox1.Text = gravaid.Text

                    ' Instalment n falls due n months after the sale.
                    DataMenorQue = DataAgora.AddMonths(CInt(operacao))
                    ' AddMonths clamps to the last day of the target month: a sale on 31 January
                    ' has instalment 1 due on 28 or 29 February.
                    PrevisaorecebimentoTextBox1.Text = DataMenorQue
                    ' All operands are strings here, so + concatenates, giving e.g. "Parcela 2 de
                    ' 3".
                    ParcelasTextBox1.Text = "Parcela " + operacao + " de " + parcelas.TextBox1.Text

                    'VAI BUSCAR O CODIGO DO ID NA TELA DE CONTROLE DE CAIXA DATAGRID1_____
                    Dim mavenAtual As String = DataGridView1.CurrentCell.Value

                    ' The payment id is the value in DataGridView1's current cell plus one, joined
                    ' to the instalment number: with 41 in that cell, instalment 2 gets "42-2".
                    VendaId.Text = DataGridView1.CurrentCell.Value + 1

                    'somar ID
                    Dim mavenAtual2 As String = mavenAtual + 1

                    Dim mavenSoma2 As String = mavenAtual2

                    IdvendaParcelaTextBox.Text = mavenSoma2 + "-" + operacao

                    DataDateTimePicker1.Text = Today
                    DataDateTimePicker1.Text = Today

                    ' Incremented before the tcontas row is filled, but that row only reads values
                    ' already copied for this instalment, so it still matches it.
                    operacao = operacao + 1

                    '_______GRAVA DADOS NA TABELA tcontas NO BANCO DE DADOS ______
                    Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)

                    Me.TcontasBindingSource.AddNew()

                    DescricaoTextBox.Text = "Venda em " + FormapagamentoTextBox1.Text + " - " + TextBox2.Text 'TextBox2 é bandeira
                    ClassificacaoTextBox.Text = "A Receber"
                    ValorliquidoTextBox.Text = ValorTextBox1.Text
                    ' FormaTextBox receives the due year and Forma2TextBox the due month number,
                    ' which the chain below turns into a month name.
                    FormaTextBox.Text = DatePart(DateInterval.Year, DataMenorQue)
                    ObservacoesTextBox.Text = PrevisaorecebimentoTextBox1.Text
                    VencimentoTextBox.Text = PrevisaorecebimentoTextBox1.Text
                    VencimentoTextBox1.Text = Today
                    SituacaoTextBox.Text = "Fechado"

                    Dim somatotal As String
                    Dim parcelastotal As String

                    parcelastotal = TextBox1.Text
                    ' Net receivable is the instalment minus the fee percentage: 33.34 at a rate
                    ' of 2 gives 33.34 − 0.6668 = 32.6732, shown as 32.67 with the culture's
                    ' separators.
                    somatotal = ValorliquidoTextBox.Text - (ValorliquidoTextBox.Text * parcelastotal / 100)

                    ValorfaturadoTextBox.Text = FormatNumber(somatotal, 2)

                    FormaPagamentoTextBox2.Text = FormapagamentoTextBox1.Text
                    Forma2TextBox.Text = DatePart(DateInterval.Month, DataMenorQue)
                    BandeiraTextBox.Text = TextBox2.Text

                    IdcancelaTextBox2.Text = gravaid.Text

                    ' Month numbers map to Portuguese names, e.g. an instalment due in March (3)
                    ' gets "Março".
                    If Forma2TextBox.Text = 1 Then MêsTextBox.Text = "Janeiro"
                    If Forma2TextBox.Text = 2 Then MêsTextBox.Text = "Fevereiro"
                    If Forma2TextBox.Text = 3 Then MêsTextBox.Text = "Março"
                    If Forma2TextBox.Text = 4 Then MêsTextBox.Text = "Abril"
                    If Forma2TextBox.Text = 5 Then MêsTextBox.Text = "Maio"
                    If Forma2TextBox.Text = 6 Then MêsTextBox.Text = "Junho"
                    If Forma2TextBox.Text = 7 Then MêsTextBox.Text = "Julho"
                    If Forma2TextBox.Text = 8 Then MêsTextBox.Text = "Agosto"
                    If Forma2TextBox.Text = 9 Then MêsTextBox.Text = "Setembro"
                    If Forma2TextBox.Text = 10 Then MêsTextBox.Text = "Outubro"
                    If Forma2TextBox.Text = 11 Then MêsTextBox.Text = "Novembro"
                    If Forma2TextBox.Text = 12 Then MêsTextBox.Text = "Dezembro"

                    VencimentoTextBox.Text = DataMenorQue
                    VencimentoTextBox1.Text = Today

                    ' Validate and the three EndEdit calls push pending edits from the bound text
                    ' boxes into their current rows, so UpdateAll sees the values just set.
                    Me.Validate()

                    Me.TvendasBindingSource.EndEdit()

                    Me.Tvendas2BindingSource.EndEdit()

                    Me.TcontasBindingSource.EndEdit()

                    ' UpdateAll sends every pending change in SistemaDataSet, so the single
                    ' tvendas row goes out with the first instalment.
                    Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

                Loop

                ' The credit receipt prints in portrait through PrintDocument2, and the name of
                ' that call is stored as text in FormCaixa.reimpressao.
                Me.PrintDocument2.DefaultPageSettings.Landscape = False
                Me.PrintDocument2.Print()

                FormCaixa.reimpressao.Text = "PrintDocument2.Print()"

                'POSICIONA O FOCO  EM UM CAMPO PARA EVITAR DE FAZER ALTERAÇÕES INDEVIDO____
                idcaixa.Select()
                idcaixa.Focus()

            End If

        End If

        ' Debit follows the credit flow through the parcela1 dialog, but writes one payment row
        ' and one receivable, both dated today, with no loop.
        If e.KeyCode = Keys.F3 Then

            txtformapagamento.Text = "Débito"

            parcela1.ShowDialog()
            ' -1 again means abandoned: the change widgets are hidden and GroupBox1 shown again
            ' before volta1 runs.
            If parcela1.TextBox1.Text = -1 Then

                lbltroco.Visible = False
                Panel6.Visible = False
                txttroco.Visible = False
                GroupBox1.Visible = True

                volta1()

            Else

                If parcela1.TextBox1.Text > 1 Then

                    TextBox1.Text = parcela1.TextBoxJP.Text

                Else

                    TextBox1.Text = parcela1.TextBoxJN.Text

                End If

                TextBox2.Text = parcela1.TextBox2.Text

                Dim somar As Double = txtvalor1.Text

                txtrecebido.Text = somar.ToString("C")

                txtrecebido.BorderStyle = BorderStyle.None
                txtrecebido.ReadOnly = True

                txttroco.Visible = True
                txttroco.Text = "R$ 0,00"
                txtvalor.ForeColor = Color.Red

                Panel1.Visible = True
                GroupBox1.Visible = False
                lbltroco.Visible = True
                lbltroco.Text = "Troco:"
                Panel6.Visible = True

                '_____GRAVA DADOS NA TABELA tvendas NO BANCO DE DADOS _____
                Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)

                Me.TvendasBindingSource.AddNew()

                ' After AddNew, the last row of TvendasDataGridView is made current.
                TvendasDataGridView.CurrentCell = TvendasDataGridView(0, TvendasDataGridView.RowCount - 1)

                IdvendaTextBox.Text = gravaid.Text

                DataDateTimePicker.Text = Today
                ValorTextBox.Text = txtvalor1.Text
                StatusTextBox.Text = "Fechado"
                NcaixaTextBox.Text = txtncaixa.Text
                OperadorTextBox.Text = txtoperador.Text
                FormapagamentoTextBox.Text = txtformapagamento.Text
                ParcelasTextBox.Text = 1

                PrevisaorecebimentoTextBox.Text = Today
                IdcancelaTextBox.Text = gravaid.Text

                PrevisaorecebimentoTextBox.Text = Today

                Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)

                Me.Tvendas2BindingSource.AddNew()

                ValorTextBox1.Text = ValorTextBox.Text
                StatusTextBox1.Text = "Fechado"
                NcaixaTextBox1.Text = txtncaixa.Text
                OperadorTextBox1.Text = OperadorTextBox.Text
                FormapagamentoTextBox1.Text = FormapagamentoTextBox.Text

                PrevisaorecebimentoTextBox1.Text = Today
                ParcelasTextBox1.Text = 1

                'VAI BUSCAR O CODIGO DO ID NA TELA DE CONTROLE DE CAIXA DATAGRID1_____
                Dim mavenAtual As String = DataGridView1.CurrentCell.Value

                VendaId.Text = DataGridView1.CurrentCell.Value + 1

                'somar ID
                Dim mavenAtual2 As String = mavenAtual + 1

                Dim mavenSoma2 As String = mavenAtual2

                ' With 41 in DataGridView1's current cell, the single payment id becomes "42-1".
                IdvendaParcelaTextBox.Text = mavenSoma2 + "-1"

                DataDateTimePicker1.Text = Today

                IdcancelaTextBox1.Text = gravaid.Text

                Dim DataAgora = Today
                Dim DataMenorQue = DataAgora

                '_____GRAVA DADOS NA TABELA tcontas NO BANCO DE DADOS ______
                Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)

                Me.TcontasBindingSource.AddNew()

                DescricaoTextBox.Text = "Venda em " + FormapagamentoTextBox1.Text + " - " + TextBox2.Text 'TextBox2 é bandeira
                ClassificacaoTextBox.Text = "A Receber"
                ValorliquidoTextBox.Text = ValorTextBox1.Text
                ' DataMenorQue stays at today here, so the year, month number and month name all
                ' refer to the sale date.
                FormaTextBox.Text = DatePart(DateInterval.Year, DataMenorQue)
                ObservacoesTextBox.Text = PrevisaorecebimentoTextBox1.Text
                VencimentoTextBox.Text = PrevisaorecebimentoTextBox1.Text
                VencimentoTextBox1.Text = Today
                SituacaoTextBox.Text = "Fechado"

                IdcancelaTextBox2.Text = gravaid.Text

                Dim somatotal As String
                Dim parcelastotal As String

                parcelastotal = TextBox1.Text
                ' Same fee deduction as for credit: 100 at a rate of 2 gives 98, shown with two
                ' decimals.
                somatotal = ValorliquidoTextBox.Text - (ValorliquidoTextBox.Text * parcelastotal / 100)

                ValorfaturadoTextBox.Text = FormatNumber(somatotal, 2)

                FormaPagamentoTextBox2.Text = FormapagamentoTextBox1.Text
                Forma2TextBox.Text = DatePart(DateInterval.Month, DataMenorQue)
                BandeiraTextBox.Text = TextBox2.Text

                If Forma2TextBox.Text = 1 Then MêsTextBox.Text = "Janeiro"
                If Forma2TextBox.Text = 2 Then MêsTextBox.Text = "Fevereiro"
                If Forma2TextBox.Text = 3 Then MêsTextBox.Text = "Março"
                If Forma2TextBox.Text = 4 Then MêsTextBox.Text = "Abril"
                If Forma2TextBox.Text = 5 Then MêsTextBox.Text = "Maio"
                If Forma2TextBox.Text = 6 Then MêsTextBox.Text = "Junho"
                If Forma2TextBox.Text = 7 Then MêsTextBox.Text = "Julho"
                If Forma2TextBox.Text = 8 Then MêsTextBox.Text = "Agosto"
                If Forma2TextBox.Text = 9 Then MêsTextBox.Text = "Setembro"
                If Forma2TextBox.Text = 10 Then MêsTextBox.Text = "Outubro"
                If Forma2TextBox.Text = 11 Then MêsTextBox.Text = "Novembro"
                If Forma2TextBox.Text = 12 Then MêsTextBox.Text = "Dezembro"

                VencimentoTextBox.Text = Today
                VencimentoTextBox1.Text = Today

                Me.Validate()

                Me.TvendasBindingSource.EndEdit()

                Me.Tvendas2BindingSource.EndEdit()

                Me.TcontasBindingSource.EndEdit()

                ' The three rows of this debit sale are sent together in one UpdateAll.
                Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

                Me.PrintDocument3.DefaultPageSettings.Landscape = False
                ' The debit receipt prints in portrait through PrintDocument3, recorded in
                ' FormCaixa.reimpressao like the credit one.
                Me.PrintDocument3.Print()

                FormCaixa.reimpressao.Text = "PrintDocument3.Print()"

                'POSICIONA O FOCO  EM UM CAMPO PARA EVITAR DE FAZER ALTERAÇÕES INDEVIDO____
                idcaixa.Select()
                idcaixa.Focus()

            End If

        End If

        If e.KeyCode = Keys.F4 Then

            txtformapagamento.Text = "Outros"

            txtrecebido.Select()
            txtrecebido.Focus()

        End If

        If e.KeyCode = Keys.F5 Then

            ' F5 only shows a critical message box and returns focus to the received field; no
            ' sale data changes.
            MsgBox("Função Desabilitada na Cópia de Testes." + vbLf + "Não é possível Fechar Vendas com Pagamento Composto, Onde o Cliente Paga Usando Duas Formas Diferentes Entre Modalidades." + vbLf & vbLf + "Compre o Sistema para desbloquerar esta Funcionalidade!", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Zenretor - Sistema de Gerenciamento")

            txtrecebido.Select()
            txtrecebido.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Enter path: all of the work is delegated to recarrega.
    ''' </summary>
    Private Sub calcula()

        recarrega()

    End Sub
    ''' <summary>
    ''' Ctrl path: all of the work is delegated to recarregaSem.
    ''' </summary>
    Private Sub calculaSem()

        recarregaSem()

    End Sub

End Class
