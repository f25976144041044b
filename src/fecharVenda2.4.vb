' Closes a sale from the amount received: recarregaSem compares the typed amount with the sale
' total from FormCaixa, shows the change and turns the screen into a change display. It then
' writes the sale to the database through the form's typed dataset, with one tvendas row,
' instalment rows in tvendas2 and receivable rows in tcontas. The payment form in
' txtformapagamento picks the branch: "Dinheiro"/"Outros" and "Débito" save one instalment due
' today, while "Crédito" first asks the parcelas dialog for a count and saves one instalment per
' month. Rows are added through binding sources and bound text boxes, so each AddNew must come
' before the text boxes for that table are filled, and EndEdit must come before UpdateAll.
Partial Public Class fecharVenda2
    Inherits System.Windows.Forms.Form


    ' ----------------------------------------------- RECARREGA COM DADOS DA VENDA SEM INFORMAR TEXTO RECEBIDO ------------------------------------------------ '
    Private Sub recarregaSem()

        ' txtvalor receives the total as shown on FormCaixa and is later reformatted as currency
        ' for display. txtvalor1 keeps a CDec copy, and the saved ValorTextBox values are read
        ' from that copy.
        txtvalor.Text = FormCaixa.somado.Text.ToString
        txtvalor1.Text = CDec(FormCaixa.somado.Text.ToString)
        ' Focus goes back to the received box, so after a rejected amount the operator can type
        ' again without moving the cursor.
        txtrecebido.Select()
        txtrecebido.Focus() 'FOCA NO MESMO LUGAR


        ' Empty or non-numeric input is replaced before the CDec comparison below, so that
        ' comparison never starts from an empty string.
        If txtrecebido.Text = "" Then
            txtrecebido.Text = "R$ 0,00"
        End If

        If Not IsNumeric(txtrecebido.Text) Then
            txtrecebido.Text = "R$ 0,00"
        End If


        ' The whole save runs only when the amount received covers the total. For example, 50
        ' received against 42,50 continues. Anything below the total goes to the Else branch and
        ' nothing is written.
        If CDec(txtrecebido.Text.ToString) >= CDec(txtvalor1.Text.ToString) Then

            ' The change and the received amount are handled as Double, because VB converts the
            ' text values implicitly when they are subtracted.
            Dim troco As Double      'Dim pra iniciar as variaveis
            Dim textererecebido As Double    'Var pra poder manipular do jeito que quiser a variavel que ja existe, maissss, n vai da pra cadastrar coisas corretas na formaa de pagameto...
            'formata como real

            troco = txtrecebido.Text.ToString - txtvalor.Text.ToString          'Txt receb - valor = troco
            ' With 50 received and 42,50 due, troco is 7,5. It is shown as currency in the current
            ' culture.
            txttroco.Text = troco.ToString("C") 'Executa o resultado

            txtrecebido.BorderStyle = BorderStyle.None  ' tira borda na tb recebido
            ' The received amount is read back as a number before the box is reformatted with "C".
            ' From then on the box holds currency text, and ReadOnly keeps the operator from
            ' editing it.
            textererecebido = txtrecebido.Text.ToString
            txtrecebido.Text = textererecebido.ToString("C") 'Executa o resultado
            txtrecebido.ReadOnly = True  ' torna apenas leitura a tb recebido para troco ficar visível no ambiente

            txttroco.Visible = True 'Torna visivel o troco

            txtvalor.ForeColor = Color.Red 'deixar vermelho valor da venda no ambiente troco
            Dim b As Double 'transformar em dinheiro np ambiente valor de venda
            ' txtvalor still holds plain numeric text at this point. Once it has been formatted
            ' with "C", only txtvalor1 is numeric.
            b = txtvalor.Text()

            txtvalor.Text = b.ToString("C") 'transformar em dinheiro np ambiente valor de venda
            ' The layout switches to the change view: the white panel and change label show, and
            ' the payment group box is hidden.
            Panel1.Visible = True 'mostrar panel grande branco
            GroupBox1.Visible = False 'tirar groupbox formapagamento
            lbltroco.Visible = True 'Torna visivel o label troco
            lbltroco.Text = "Troco:" 'Nome label troco
            Panel6.Visible = True ' mostrar fundo troco

            '<------------------ TVendas -------------------->

            '-------------------- DINHEIRO -------------------- '

            If txtformapagamento.Text = "Dinheiro" Or txtformapagamento.Text = "Outros" Then
                ' The tvendas table is filled before AddNew so the grid holds the stored rows. The
                ' new row is then the one the bound text boxes below write into.
                Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
                Me.TvendasBindingSource.AddNew()


                ' The grid's current cell moves to column 0 of its last row.
                Me.TvendasDataGridView.CurrentCell = Me.TvendasDataGridView(0, Me.TvendasDataGridView.RowCount - 1)

                'Molda pra cadaastrar a primeira VENDAA
                Me.IdvendaTextBox.Text = gravaid.Text
                ' In this branch the sale is saved as one instalment (Parcelas 1), expected on the
                ' sale date.
                Me.DataDateTimePicker.Text = Today
                Me.ValorTextBox.Text = txtvalor1.Text
                Me.StatusTextBox.Text = "Fechado"
                Me.NcaixaTextBox.Text = txtncaixa.Text
                Me.OperadorTextBox.Text = txtoperador.Text
                Me.FormapagamentoTextBox.Text = txtformapagamento.Text
                ' Parcelas is stored as 1 because cash and "Outros" sales are saved as a single
                ' payment.
                Me.ParcelasTextBox.Text = 1
                Me.PrevisaorecebimentoTextBox.Text = Today
                ' gravaid is written as both the sale id and the cancel id. The same cancel id
                ' goes into tvendas2 and tcontas, which ties all three rows to one sale.
                Me.IdcancelaTextBox.Text = gravaid.Text

                '<------------------ TVendas2 -------------------->

                Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
                ' A new tvendas2 row is added for the single instalment. Its fields are copied
                ' from the tvendas text boxes just filled, so those must be set first.
                Me.Tvendas2BindingSource.AddNew()
                Me.ValorTextBox1.Text = Me.ValorTextBox.Text
                Me.StatusTextBox1.Text = "Fechado"
                Me.NcaixaTextBox1.Text = txtncaixa.Text
                Me.OperadorTextBox1.Text = Me.OperadorTextBox.Text
                Me.FormapagamentoTextBox1.Text = Me.FormapagamentoTextBox.Text
                Me.PrevisaorecebimentoTextBox1.Text = Today
                Me.ParcelasTextBox1.Text = Me.ParcelasTextBox.Text
                Me.IdcancelaTextBox1.Text = gravaid.Text

                '<------------------ Tvena2 tvenda parcelas -------------------->

                Dim d As String 'Incrementar id pra crieeeeer uma parcela  na tvenda2 e associar com a tvenda para cancelamento
                ' The instalment id is the sale id with "-1" appended, for example "57-1" for
                ' gravaid 57.
                d = gravaid.Text
                Me.VendaId.Text = (gravaid.Text)
                Dim c As String
                c = d
                Me.IdvendaParcelaTextBox.Text = c & "-1"


                ' DataDateTimePicker1 belongs to the tvendas2 row and receives today's date.
                Me.DataDateTimePicker1.Text = Today

                '<------------------ TCONTAS-------------------->

                Dim f, g As Date
                f = Today
                g = (f)

                ' A receivable row is added in tcontas for the same amount. Its description is
                ' built from the payment form, for example "Venda em Dinheiro".
                Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
                Me.TcontasBindingSource.AddNew()
                Me.DescricaoTextBox.Text = "Venda em " & Me.FormapagamentoTextBox1.Text
                Me.ClassificacaoTextBox.Text = "A Receber"
                Me.ValorliquidoTextBox.Text = Me.ValorTextBox1.Text
                ' FormaTextBox receives the year of the sale date as a number, and Forma2TextBox
                ' (below) receives the month number.
                Me.FormaTextBox.Text = DatePart(DateInterval.Year, g)
                Me.ObservacoesTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                Me.VencimentoTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                Me.VencimentoTextBox1.Text = Today
                Me.SituacaoTextBox.Text = "Fechado"
                Me.IdcancelaTextBox2.Text = gravaid.Text
                ' In this branch the invoiced value equals the net value.
                Me.ValorfaturadoTextBox.Text = Me.ValorliquidoTextBox.Text
                Me.FormaPagamentoTextBox2.Text = Me.FormapagamentoTextBox1.Text
                Me.Forma2TextBox.Text = DatePart(DateInterval.Month, g)
                Me.BandeiraTextBox.Text = "sb"

                ' The twelve checks map the month number in Forma2TextBox to its Portuguese name
                ' in MêsTextBox. For example, month 3 gives "Março". Each check compares the text
                ' with a number through VB's implicit conversion.
                If Me.Forma2TextBox.Text = 1 Then
                    Me.MêsTextBox.Text = "Janeiro"
                End If

                If Me.Forma2TextBox.Text = 2 Then
                    Me.MêsTextBox.Text = "Fevereiro"
                End If

                If Me.Forma2TextBox.Text = 3 Then
                    Me.MêsTextBox.Text = "Março"
                End If

                If Me.Forma2TextBox.Text = 4 Then
                    Me.MêsTextBox.Text = "Abril"
                End If

                If Me.Forma2TextBox.Text = 5 Then
                    Me.MêsTextBox.Text = "Maio"
                End If

                If Me.Forma2TextBox.Text = 6 Then
                    Me.MêsTextBox.Text = "Junho"
                End If

                If Me.Forma2TextBox.Text = 7 Then
                    Me.MêsTextBox.Text = "Julho"
                End If

                If Me.Forma2TextBox.Text = 8 Then
                    Me.MêsTextBox.Text = "Agosto"
                End If

                If Me.Forma2TextBox.Text = 9 Then
                    Me.MêsTextBox.Text = "Setembro"
                End If

                If Me.Forma2TextBox.Text = 10 Then
                    Me.MêsTextBox.Text = "Outubro"
                End If

                If Me.Forma2TextBox.Text = 11 Then
                    Me.MêsTextBox.Text = "Novembro"
                End If

                If Me.Forma2TextBox.Text = 12 Then
                    Me.MêsTextBox.Text = "Dezembro"
                End If

                ' Both due dates are set to today. This replaces the Vencimento value copied from
                ' the forecast box above.
                Me.VencimentoTextBox.Text = Today
                Me.VencimentoTextBox1.Text = Today

            End If

            'ATRÁVES DESTA INFORMAO,SERA SABIDO SE O ID CORRESPONDE A TABELA TVENDAS OU TVENDAS2

            Me.Validate()
            ' EndEdit commits the pending edits of each binding source to its dataset row. Without
            ' it, UpdateAll would not see the values typed into the bound boxes.
            Me.TvendasBindingSource.EndEdit()
            Me.Tvendas2BindingSource.EndEdit()
            Me.TcontasBindingSource.EndEdit()

            ' One UpdateAll writes the new rows of tvendas, tvendas2 and tcontas. It runs after
            ' the Dinheiro/Outros block whatever the payment form was. The three payment checks
            ' are separate Ifs, and a given payment text matches at most one of them.
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            '-------------------- DÉBITO -------------------- '

            If txtformapagamento.Text = "Débito" Then

                ' The Débito branch repeats the cash flow for tvendas and differs in the
                ' instalment id, the invoiced value and the card brand.
                Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
                Me.TvendasBindingSource.AddNew()


                Me.TvendasDataGridView.CurrentCell = Me.TvendasDataGridView(0, Me.TvendasDataGridView.RowCount - 1)

                'Molda pra cadaastrar a primeira VENDAA
                Me.IdvendaTextBox.Text = gravaid.Text
                Me.DataDateTimePicker.Text = Today
                Me.ValorTextBox.Text = txtvalor1.Text
                Me.StatusTextBox.Text = "Fechado"
                Me.NcaixaTextBox.Text = txtncaixa.Text
                Me.OperadorTextBox.Text = txtoperador.Text
                Me.FormapagamentoTextBox.Text = txtformapagamento.Text
                ' A debit sale is also saved as a single instalment.
                Me.ParcelasTextBox.Text = 1
                Me.PrevisaorecebimentoTextBox.Text = Today
                Me.IdcancelaTextBox.Text = gravaid.Text

                '<------------------ TVendas2 -------------------->

                Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
                Me.Tvendas2BindingSource.AddNew()
                Me.ValorTextBox1.Text = Me.ValorTextBox.Text
                Me.StatusTextBox1.Text = "Fechado"
                Me.NcaixaTextBox1.Text = txtncaixa.Text
                Me.OperadorTextBox1.Text = Me.OperadorTextBox.Text
                Me.FormapagamentoTextBox1.Text = Me.FormapagamentoTextBox.Text
                Me.PrevisaorecebimentoTextBox1.Text = Today
                Me.ParcelasTextBox1.Text = Me.ParcelasTextBox.Text
                Me.IdcancelaTextBox1.Text = gravaid.Text

                '<------------------ Tvena2 tvenda parcelas -------------------->

                Dim a As String 'Incrementar id pra crieeeeer uma parcela  na tvenda2 e associar com a tvenda para cancelamento
                ' In this branch the instalment id is not taken from gravaid. It is the grid's
                ' current cell value plus one: a current value of 41 gives VendaId 42 and
                ' instalment id "42-1".
                a = DataGridView1.CurrentCell.Value
                Me.VendaId.Text = (DataGridView1.CurrentCell.Value + 1)
                Dim c As String
                c = CDbl(a) + 1
                Me.IdvendaParcelaTextBox.Text = c & "-1"


                ' The tvendas2 row's date picker receives today's date.
                Me.DataDateTimePicker1.Text = Today

                '<------------------ TCONTAS-------------------->

                Dim f, g As Date
                f = Today
                g = (f)

                Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
                Me.TcontasBindingSource.AddNew()
                Me.DescricaoTextBox.Text = "Venda em " & Me.FormapagamentoTextBox1.Text
                Me.ClassificacaoTextBox.Text = "A Receber"
                Me.ValorliquidoTextBox.Text = Me.ValorTextBox1.Text
                Me.FormaTextBox.Text = DatePart(DateInterval.Year, g)
                ' Observacoes and both due dates are set to today, the same day as the sale.
                Me.ObservacoesTextBox.Text = Today
                Me.VencimentoTextBox.Text = Today
                Me.VencimentoTextBox1.Text = Today
                Me.SituacaoTextBox.Text = "Fechado"
                Me.IdcancelaTextBox2.Text = gravaid.Text
                ' The invoiced value is computed as the net value minus 1, using VB's implicit
                ' conversion of the text.
                Me.ValorfaturadoTextBox.Text = Me.ValorliquidoTextBox.Text - 1
                Me.FormaPagamentoTextBox2.Text = Me.FormapagamentoTextBox1.Text
                Me.Forma2TextBox.Text = DatePart(DateInterval.Month, g)
                ' The card brand is copied from TextBox2. The cash branch stores the fixed text
                ' "sb" here instead.
                Me.BandeiraTextBox.Text = TextBox2.Text

                ' The same month-number-to-name mapping as in the cash branch, here for the debit
                ' receivable.
                If Me.Forma2TextBox.Text = 1 Then
                    Me.MêsTextBox.Text = "Janeiro"
                End If

                If Me.Forma2TextBox.Text = 2 Then
                    Me.MêsTextBox.Text = "Fevereiro"
                End If

                If Me.Forma2TextBox.Text = 3 Then
                    Me.MêsTextBox.Text = "Março"
                End If

                If Me.Forma2TextBox.Text = 4 Then
                    Me.MêsTextBox.Text = "Abril"
                End If

                If Me.Forma2TextBox.Text = 5 Then
                    Me.MêsTextBox.Text = "Maio"
                End If

                If Me.Forma2TextBox.Text = 6 Then
                    Me.MêsTextBox.Text = "Junho"
                End If

                If Me.Forma2TextBox.Text = 7 Then
                    Me.MêsTextBox.Text = "Julho"
                End If

                If Me.Forma2TextBox.Text = 8 Then
                    Me.MêsTextBox.Text = "Agosto"
                End If

                If Me.Forma2TextBox.Text = 9 Then
                    Me.MêsTextBox.Text = "Setembro"
                End If

                If Me.Forma2TextBox.Text = 10 Then
                    Me.MêsTextBox.Text = "Outubro"
                End If

                If Me.Forma2TextBox.Text = 11 Then
                    Me.MêsTextBox.Text = "Novembro"
                End If

                If Me.Forma2TextBox.Text = 12 Then
                    Me.MêsTextBox.Text = "Dezembro"
                End If


                Me.VencimentoTextBox.Text = Today
                Me.VencimentoTextBox1.Text = Today

            End If

            'ATRÁVES DESTA INFORMAO,SERA SABIDO SE O ID CORRESPONDE A TABELA TVENDAS OU TVENDAS2

            Me.Validate()
            ' A second save follows the Débito block. Here too, the three binding sources must be
            ' committed before UpdateAll.
            Me.TvendasBindingSource.EndEdit()
            Me.Tvendas2BindingSource.EndEdit()
            Me.TcontasBindingSource.EndEdit()

            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            '-------------------- Crédito -------------------- '

            If txtformapagamento.Text = "Crédito" Then

                ' parcelas is shown modally, and its TextBox1 is read only after it closes. That
                ' box carries the instalment count, or -1 when cancelled.
                parcelas.ShowDialog()
                ' A cancelled dialog (-1) saves nothing: the layout is restored, as F3 does, and the
                ' amount can be typed again.
                If parcelas.TextBox1.Text = -1 Then
                    lbltroco.Visible = False
                    Panel6.Visible = False
                    txttroco.Visible = False
                    Panel1.Visible = False
                    GroupBox1.Visible = True
                    txtrecebido.ReadOnly = False
                    volta()
                    Exit Sub
                End If


                ' For credit, the received box is set to the exact total.
                Me.txtrecebido.Text = Me.txtvalor1.Text 'jogar pra textbox recbido para funcionar normalmente text

                Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)

                Me.TvendasBindingSource.AddNew()
                ' The credit sale's tvendas row stores the instalment count typed in the dialog,
                ' rather than 1.
                Me.IdvendaTextBox.Text = gravaid.Text
                Me.DataDateTimePicker.Text = Today
                Me.ValorTextBox.Text = txtvalor1.Text
                Me.StatusTextBox.Text = "Fechado"
                Me.NcaixaTextBox.Text = txtncaixa.Text
                Me.OperadorTextBox.Text = txtoperador.Text
                Me.FormapagamentoTextBox.Text = txtformapagamento.Text
                Me.ParcelasTextBox.Text = parcelas.TextBox1.Text
                Me.IdcancelaTextBox.Text = gravaid.Text

                '<------------------ TCONTAS-------------------->

                Dim datecont2, datecont1 As DateInterval

                datecont1 = DateInterval.Month

                Dim previsãocontatexto As String = Today
                Dim previsãoconta As Date = previsãocontatexto


                Dim previsãoconta2 As Double
                Dim previsãocontaum As String = 1


                previsãoconta2 = Val(previsãocontaum)
                ' The tvendas forecast date for a credit sale is the sale date. Each instalment
                ' gets its own date in tvendas2.
                Me.PrevisaorecebimentoTextBox.Text = Today

                Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
                ' The first tcontas row of a credit sale is added here. Each later loop pass adds
                ' its own row, so every instalment keeps its values.
                Me.TcontasBindingSource.AddNew()

                datecont2 = DateInterval.Month

                Dim previsãocontatexto2 As String = Today
                ' previsãoconta5 holds the sale date and is the base that DateAdd adds months to
                ' for every instalment.
                Dim previsãoconta5 As Date = previsãocontatexto2

                Dim previsãoconta3 As String
                ' previsãoconta3 keeps the count as text. It drives the loop bound, the share size
                ' and the "de N" label.
                previsãoconta3 = parcelas.TextBox1.Text

                Dim previsãoconta4 As Double
                previsãoconta4 = Val(previsãoconta3)


                Me.IdcancelaTextBox2.Text = gravaid.Text


                '<------------------------------ PROGRAMADO DINAMICA CRIADA DISCRETA. NA FORMA DISCRETA E CONTÍNUA NO EVENTO CONTÍNUO

                Dim data1, data2 As Date
                Dim parc1, parc2, parc3 As String 'valorfinal para receber

                data1 = Today ' pega a data e joga na variável como exibido acima
                data2 = data1
                ' With N instalments, parc1 is N+1 and parc2 starts at 1, so the While runs N
                ' times, with parc2 going 1 to N. For N = 3 that gives three passes.
                parc1 = CDbl(previsãoconta3) + 1
                parc2 = 1
                parc3 = 1

                Dim auxparco As String


                ' Each instalment is the total divided by the count typed in the parcelas dialog,
                ' rounded to two places, and the first one takes the remainder. For example, 100
                ' over 3 gives 33.34, 33.33 and 33.33, which saves 100.00 in all.
                auxparco = CDbl(ValorTextBox.Text) / CDbl(previsãoconta3)
                ' auxparco is a String, so the quotient is converted back with FormatNumber each
                ' pass. A count of zero or an empty count reaches this division unchecked.
                While CDbl(parc1) > CDbl(parc2)

                    ' tvendas2 is filled again on each pass before AddNew. The UpdateAll at the
                    ' end of the previous pass has already written that pass's instalment.
                    Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
                    Me.Tvendas2BindingSource.AddNew()
                    Me.ValorTextBox1.Text = FormatNumber(auxparco, 2)
                    If CDbl(parc2) = 1 Then
                        ' The first share is the total minus the rounded share times N−1, computed
                        ' from the rounded value just placed in ValorTextBox1.
                        Me.ValorTextBox1.Text = FormatNumber(CDbl(ValorTextBox.Text) - CDbl(Me.ValorTextBox1.Text) * (CDbl(previsãoconta3) - 1), 2)
                    End If
                    Me.StatusTextBox1.Text = "Fechado"
                    Me.NcaixaTextBox1.Text = txtncaixa.Text
                    Me.OperadorTextBox1.Text = Me.OperadorTextBox.Text
                    Me.FormapagamentoTextBox1.Text = "Crédito"
                    Me.IdcancelaTextBox1.Text = gravaid.Text
                    ' parc3 moves in step with parc2 and supplies the month offset. With N = 3 and
                    ' a sale on the 10th, the due dates fall on the 10th of the next three months.
                    previsãoconta4 = Val(parc3)
                    ' Instalment n falls due n months after the sale.
                    data2 = DateAdd(datecont2, previsãoconta4, previsãoconta5)
                    Me.PrevisaorecebimentoTextBox1.Text = data2



                    ' The label reads, for example, "Parcela 2 de 3".
                    Me.ParcelasTextBox1.Text = "Parcela " & parc2 & " de " & parcelas.TextBox1.Text


                    Dim auximpri As String 'Incrementar id pra crieeeeer uma parcela  na tvenda2 e associar com a tvenda para cancelamento
                    ' Each pass reads the grid's current cell again, so every instalment of one
                    ' sale gets the same base id: "42-1", "42-2", "42-3" when the cell holds 41.
                    auximpri = DataGridView1.CurrentCell.Value
                    VendaId.Text = DataGridView1.CurrentCell.Value + 1
                    Dim auximpri2 As String
                    auximpri2 = CDbl(auximpri) + 1
                    Me.IdvendaParcelaTextBox.Text = auximpri2 & "-" & parc2
                    Me.DataDateTimePicker1.Text = Today

                    ' Both counters are advanced here, before the tcontas part of the pass. That
                    ' is why the next check sees parc2 already one higher.
                    parc2 = CDbl(parc2) + 1
                    parc3 = CDbl(parc3) + 1

                    '<------------------ TCONTAS de execução -------------------->

                    If CDbl(parc2) > 2 Then
                        Me.TcontasBindingSource.AddNew()
                        Me.IdcancelaTextBox2.Text = gravaid.Text
                    End If

                    Me.DescricaoTextBox.Text = "Venda em " & Me.FormapagamentoTextBox1.Text
                    Me.ClassificacaoTextBox.Text = "A Receber"
                    ' Each receivable row takes its instalment's value, and its year and month
                    ' come from that instalment's due date rather than from today.
                    Me.ValorliquidoTextBox.Text = Me.ValorTextBox1.Text
                    Me.FormaTextBox.Text = DatePart(DateInterval.Year, data2)
                    Me.ObservacoesTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                    Me.VencimentoTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                    Me.VencimentoTextBox1.Text = Today
                    Me.SituacaoTextBox.Text = "Fechado"
                    ' As in the debit branch, the invoiced value is the net value minus 1.
                    Me.ValorfaturadoTextBox.Text = Me.ValorliquidoTextBox.Text - 1
                    Me.FormaPagamentoTextBox2.Text = Me.FormapagamentoTextBox1.Text
                    Me.Forma2TextBox.Text = DatePart(DateInterval.Month, data2)

                    Me.BandeiraTextBox.Text = TextBox2.Text

                    ' The month name follows the instalment's due month. An instalment due in
                    ' January gets "Janeiro" even when the sale was in December.
                    If Me.Forma2TextBox.Text = 1 Then
                        Me.MêsTextBox.Text = "Janeiro"
                    End If

                    If Me.Forma2TextBox.Text = 2 Then
                        Me.MêsTextBox.Text = "Fevereiro"
                    End If

                    If Me.Forma2TextBox.Text = 3 Then
                        Me.MêsTextBox.Text = "Março"
                    End If

                    If Me.Forma2TextBox.Text = 4 Then
                        Me.MêsTextBox.Text = "Abril"
                    End If

                    If Me.Forma2TextBox.Text = 5 Then
                        Me.MêsTextBox.Text = "Maio"
                    End If

                    If Me.Forma2TextBox.Text = 6 Then
                        Me.MêsTextBox.Text = "Junho"
                    End If

                    If Me.Forma2TextBox.Text = 7 Then
                        Me.MêsTextBox.Text = "Julho"
                    End If

                    If Me.Forma2TextBox.Text = 8 Then
                        Me.MêsTextBox.Text = "Agosto"
                    End If

                    If Me.Forma2TextBox.Text = 9 Then
                        Me.MêsTextBox.Text = "Setembro"
                    End If

                    If Me.Forma2TextBox.Text = 10 Then
                        Me.MêsTextBox.Text = "Outubro"
                    End If

                    If Me.Forma2TextBox.Text = 11 Then
                        Me.MêsTextBox.Text = "Novembro"
                    End If

                    If Me.Forma2TextBox.Text = 12 Then
                        Me.MêsTextBox.Text = "Dezembro"
                    End If

                    ' The due date is the instalment's forecast date, and VencimentoTextBox1
                    ' receives today's date.
                    Me.VencimentoTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                    Me.VencimentoTextBox1.Text = Today

                    'ATRÁVES DESTA INFORMAO,SERA SABIDO SE O ID CORRESPONDE A TABELA TVENDAS OU TVENDAS2

                    Me.Validate()
                    ' Committing and saving inside the loop writes each instalment's tvendas2 and
                    ' tcontas rows before the next pass adds new ones. The tvendas row is saved on
                    ' the first pass.
                    Me.TvendasBindingSource.EndEdit()
                    Me.Tvendas2BindingSource.EndEdit()
                    Me.TcontasBindingSource.EndEdit()

                    Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

                End While

            End If

            ' Every branch reaches this point except a cancelled credit dialog, which exits
            ' earlier. The payment group box is disabled so the sale cannot be closed a second
            ' time from this screen.
            idcaixa.Focus()

            GroupBox1.Enabled = False
            ' The suffix is appended to the current label text. Each run that reaches here adds it
            ' again.
            Label1.Text = Label1.Text & " " & "- Sem Impressão"
            lbltroco.Visible = True 'Torna visivel o label troco
            lbltroco.Text = "Troco:" 'Nome label troco

            idcaixa.Focus()

        Else

            ' When the amount received is below the total, nothing is saved. The box is cleared
            ' and focused so the operator can type a new amount.
            MsgBox("   Ops... O Valor Recebido Não Cobre o Valor da Venda.   ", vbInformation, "Zenretor Sistema de Gerenciamento")
            txtrecebido.Text = ""
            txtrecebido.Focus()

        End If
    End Sub

End Class
