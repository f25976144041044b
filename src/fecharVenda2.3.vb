' Closes a sale on a checkout form. recarrega reads the sale total from FormCaixa and checks that
' the amount typed in txtrecebido covers it. If it does, it shows the change and, by payment type,
' writes rows into tvendas, tvendas2 and tcontas. Each row is written by calling AddNew on its
' binding source and then filling the text boxes bound to it, so every AddNew must come before the
' assignments meant for that row. Cash, "Outros" and debit sales get one installment each, while
' credit sales ask the parcelas dialog for a count and get one tvendas2 and one tcontas row per
' installment. Each path saves through TableAdapterManager.UpdateAll and then prints.
Partial Public Class fecharVenda2
    Inherits Form

    ''' <summary>
    ''' Finishes the sale only when the received amount reaches the total; otherwise it warns and
    ''' clears the entry so it can be typed again.
    ''' </summary>
    Private Sub recarrega()
        ' txtvalor receives the total as shown and is later replaced by currency text, while
        ' txtvalor1 keeps a Decimal string that the comparison and every saved value use.
        txtvalor.Text = FormCaixa.somado.Text.ToString
        txtvalor1.Text = CDec(FormCaixa.somado.Text.ToString)
        txtrecebido.Select()
        txtrecebido.Focus()
        ' An empty or non-numeric entry is replaced by a zero amount text before the conversion
        ' below reads it.
        If txtrecebido.Text = "" Then
            txtrecebido.Text = "R$ 0,00"
        End If

        If Not IsNumeric(txtrecebido.Text) Then
            txtrecebido.Text = "R$ 0,00"

        End If
        ' For example, a total of 42,50 with 50 received takes this branch with 7,50 change, while
        ' 40 received goes to the warning branch.
        If (CDec(txtrecebido.Text.ToString) >= CDec(txtvalor1.Text.ToString)) Then
            Dim troco As Double
            ' Subtracting the two strings converts both to Double. This line and the conversions
            ' of txtrecebido and txtvalor below must run before those boxes are overwritten with
            ' currency text.
            troco = txtrecebido.Text.ToString - txtvalor.Text.ToString
            txttroco.Text = troco.ToString("C")

            txtrecebido.BorderStyle = BorderStyle.None
            Dim recebido As Double
            recebido = CDbl(txtrecebido.Text.ToString)
            txtrecebido.Text = recebido.ToString("C")
            txtrecebido.ReadOnly = True
            txttroco.Visible = True
            txtvalor.ForeColor = Color.Red
            Dim valor As Double
            valor = CDbl(txtvalor.Text)
            txtvalor.Text = valor.ToString("C")

            ' Swaps the entry layout for the change display; the cancelled-credit path below puts
            ' it back.
            Panel1.Visible = True
            GroupBox1.Visible = False

            lbltroco.Visible = True
            lbltroco.Text = "Troco:"
            Panel6.Visible = True


            ' Cash and "Outros" write one sale row, one tvendas2 row with a single installment due
            ' today, and one tcontas receivable.
            If txtformapagamento.Text = "Dinheiro" Or txtformapagamento.Text = "Outros" Then

                Dim idvenda As String
                Dim idvenda3 As String

                Dim diav As Date
                Dim diaproximo As Date

                ' Fill reloads the table, then AddNew makes the new row current, so the bound
                ' boxes below write into that row.
                Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
                Me.TvendasBindingSource.AddNew()
                ' Moves the grid's current cell to its last row, where the new record appears.
                TvendasDataGridView.CurrentCell = TvendasDataGridView(0, TvendasDataGridView.RowCount - 1)
                ' The value in gravaid goes into the sale id and into the cancellation id of all
                ' three rows, which ties them together.
                IdvendaTextBox.Text = gravaid.Text
                DataDateTimePicker.Text = Today
                ValorTextBox.Text = txtvalor1.Text
                StatusTextBox.Text = "Fechado"
                NcaixaTextBox.Text = txtncaixa.Text
                OperadorTextBox.Text = txtoperador.Text
                FormapagamentoTextBox.Text = txtformapagamento.Text
                ' Cash sales are recorded as a single installment.
                ParcelasTextBox.Text = 1
                PrevisaorecebimentoTextBox.Text = Today
                IdcancelaTextBox.Text = gravaid.Text

                Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
                Me.Tvendas2BindingSource.AddNew()
                ValorTextBox1.Text = ValorTextBox.Text
                StatusTextBox1.Text = "Fechado"
                NcaixaTextBox1.Text = txtncaixa.Text
                OperadorTextBox1.Text = OperadorTextBox.Text
                FormapagamentoTextBox1.Text = FormapagamentoTextBox.Text
                PrevisaorecebimentoTextBox1.Text = Today
                ParcelasTextBox1.Text = ParcelasTextBox.Text
                IdcancelaTextBox1.Text = gravaid.Text

                ' Takes the value in DataGridView1's current cell as the last sale id; with no
                ' current cell this throws. For 41, VendaId becomes 42, and because idvenda3 is a
                ' string, adding "-1" concatenates to give "42-1".
                idvenda = DataGridView1.CurrentCell.Value
                VendaId.Text = DataGridView1.CurrentCell.Value + 1
                idvenda3 = idvenda + 1
                IdvendaParcelaTextBox.Text = idvenda3 + "-1"

                DataDateTimePicker1.Text = Today
                diav = Today
                diaproximo = diav

                Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
                Me.TcontasBindingSource.AddNew()
                DescricaoTextBox.Text = "Venda em " + FormapagamentoTextBox1.Text
                ClassificacaoTextBox.Text = "A Receber"
                ValorliquidoTextBox.Text = ValorTextBox1.Text

                ' FormaTextBox holds the year of the due date, and Forma2TextBox below holds its
                ' month number.
                FormaTextBox.Text = DatePart(DateInterval.Year, diaproximo)
                ObservacoesTextBox.Text = PrevisaorecebimentoTextBox1.Text
                VencimentoTextBox.Text = PrevisaorecebimentoTextBox1.Text
                VencimentoTextBox1.Text = Today
                SituacaoTextBox.Text = "Fechado"
                IdcancelaTextBox2.Text = gravaid.Text

                ValorfaturadoTextBox.Text = ValorliquidoTextBox.Text
                FormaPagamentoTextBox2.Text = FormapagamentoTextBox1.Text
                Forma2TextBox.Text = DatePart(DateInterval.Month, diaproximo)
                ' Cash and "Outros" receivables get the fixed bandeira "sb"; the other branches
                ' copy TextBox2.
                BandeiraTextBox.Text = "sb"
                ' The text is compared as a number, and since DatePart returns 1 to 12, exactly
                ' one of these tests sets the Portuguese month name.
                If Forma2TextBox.Text = 1 Then
                    MêsTextBox.Text = "Janeiro"
                End If
                If Forma2TextBox.Text = 2 Then
                    MêsTextBox.Text = "Fevereiro"
                End If
                If Forma2TextBox.Text = 3 Then
                    MêsTextBox.Text = "Março"
                End If
                If Forma2TextBox.Text = 4 Then
                    MêsTextBox.Text = "Abril"
                End If
                If Forma2TextBox.Text = 5 Then
                    MêsTextBox.Text = "Maio"
                End If
                If Forma2TextBox.Text = 6 Then
                    MêsTextBox.Text = "Junho"
                End If
                If Forma2TextBox.Text = 7 Then
                    MêsTextBox.Text = "Julho"
                End If
                If Forma2TextBox.Text = 8 Then
                    MêsTextBox.Text = "Agosto"
                End If
                If Forma2TextBox.Text = 9 Then
                    MêsTextBox.Text = "Setembro"
                End If
                If Forma2TextBox.Text = 10 Then
                    MêsTextBox.Text = "Outubro"
                End If
                If Forma2TextBox.Text = 11 Then
                    MêsTextBox.Text = "Novembro"
                End If
                If Forma2TextBox.Text = 12 Then
                    MêsTextBox.Text = "Dezembro"
                End If
                VencimentoTextBox.Text = Today
                VencimentoTextBox1.Text = Today
            End If
            ' This save runs for every payment type, not only after the block above, and commits
            ' whatever rows are pending in the three binding sources.
            Me.Validate()
            Me.TvendasBindingSource.EndEdit()
            Me.Tvendas2BindingSource.EndEdit()
            Me.TcontasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            ' Debit follows the cash steps, with three differences: Observacoes gets today, the
            ' bandeira comes from TextBox2, and the faturado value is the net value minus 1.
            If txtformapagamento.Text = "Débito" Then
                Dim idvenda As String
                Dim idvenda3 As String

                Dim diav As Date
                Dim diaproximo As Date

                ' The same Fill, AddNew, fill-the-boxes order as the cash branch; the assignments
                ' only reach the right rows after each AddNew.
                Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
                Me.TvendasBindingSource.AddNew()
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

                Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
                Me.Tvendas2BindingSource.AddNew()
                ValorTextBox1.Text = ValorTextBox.Text
                StatusTextBox1.Text = "Fechado"
                NcaixaTextBox1.Text = txtncaixa.Text
                OperadorTextBox1.Text = OperadorTextBox.Text
                FormapagamentoTextBox1.Text = FormapagamentoTextBox.Text
                PrevisaorecebimentoTextBox1.Text = Today
                ParcelasTextBox1.Text = ParcelasTextBox.Text
                IdcancelaTextBox1.Text = gravaid.Text

                ' Same id derivation as above, so a current cell of 41 again gives sale 42 and
                ' installment "42-1".
                idvenda = DataGridView1.CurrentCell.Value
                VendaId.Text = DataGridView1.CurrentCell.Value + 1
                idvenda3 = idvenda + 1
                IdvendaParcelaTextBox.Text = idvenda3 + "-1"

                DataDateTimePicker1.Text = Today
                diav = Today
                diaproximo = diav

                Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
                Me.TcontasBindingSource.AddNew()
                DescricaoTextBox.Text = "Venda em " + FormapagamentoTextBox1.Text
                ClassificacaoTextBox.Text = "A Receber"
                ValorliquidoTextBox.Text = ValorTextBox1.Text

                FormaTextBox.Text = DatePart(DateInterval.Year, diaproximo)
                ObservacoesTextBox.Text = Today
                VencimentoTextBox.Text = Today
                VencimentoTextBox1.Text = Today
                SituacaoTextBox.Text = "Fechado"
                IdcancelaTextBox2.Text = gravaid.Text

                ' Subtracting 1 from the text gives a number, so a net value of 50,00 is stored as
                ' 49.
                ValorfaturadoTextBox.Text = ValorliquidoTextBox.Text - 1
                FormaPagamentoTextBox2.Text = FormapagamentoTextBox1.Text
                Forma2TextBox.Text = DatePart(DateInterval.Month, diaproximo)
                BandeiraTextBox.Text = TextBox2.Text
                If Forma2TextBox.Text = 1 Then
                    MêsTextBox.Text = "Janeiro"
                End If
                If Forma2TextBox.Text = 2 Then
                    MêsTextBox.Text = "Fevereiro"
                End If
                If Forma2TextBox.Text = 3 Then
                    MêsTextBox.Text = "Março"
                End If
                If Forma2TextBox.Text = 4 Then
                    MêsTextBox.Text = "Abril"
                End If
                If Forma2TextBox.Text = 5 Then
                    MêsTextBox.Text = "Maio"
                End If
                If Forma2TextBox.Text = 6 Then
                    MêsTextBox.Text = "Junho"
                End If
                If Forma2TextBox.Text = 7 Then
                    MêsTextBox.Text = "Julho"
                End If
                If Forma2TextBox.Text = 8 Then
                    MêsTextBox.Text = "Agosto"
                End If
                If Forma2TextBox.Text = 9 Then
                    MêsTextBox.Text = "Setembro"
                End If
                If Forma2TextBox.Text = 10 Then
                    MêsTextBox.Text = "Outubro"
                End If
                If Forma2TextBox.Text = 11 Then
                    MêsTextBox.Text = "Novembro"
                End If
                If Forma2TextBox.Text = 12 Then
                    MêsTextBox.Text = "Dezembro"
                End If
                VencimentoTextBox.Text = Today
                VencimentoTextBox1.Text = Today
            End If
            ' Like the earlier save, this runs for every payment type and commits what is pending.
            Me.Validate()
            Me.TvendasBindingSource.EndEdit()
            Me.Tvendas2BindingSource.EndEdit()
            Me.TcontasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            ' Credit splits the total into installments, one tvendas2 and one tcontas row each,
            ' due one month apart.
            If txtformapagamento.Text = "Crédito" Then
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
                ' For credit the received amount is set equal to the total.
                txtrecebido.Text = txtvalor1.Text

                Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
                Me.TvendasBindingSource.AddNew()
                IdvendaTextBox.Text = gravaid.Text
                DataDateTimePicker.Text = Today
                ValorTextBox.Text = txtvalor1.Text
                StatusTextBox.Text = "Fechado"
                NcaixaTextBox.Text = txtncaixa.Text
                OperadorTextBox.Text = txtoperador.Text
                FormapagamentoTextBox.Text = txtformapagamento.Text
                ' The installment count typed in the parcelas dialog is stored on the sale row.
                ParcelasTextBox.Text = parcelas.TextBox1.Text

                IdcancelaTextBox.Text = gravaid.Text

                Dim i34 As DateInterval
                i34 = DateInterval.Month
                Dim ano34 As String
                Dim ano35 As Date
                ano34 = Today
                ano35 = ano34
                Dim Mode35 As String
                Dim Numerop35 As Double
                Mode35 = "1"
                Numerop35 = Val(Mode35)
                ' The sale row's expected receipt date is today; the installment rows get their
                ' own dates in the loop.
                PrevisaorecebimentoTextBox.Text = Today


                ' A tcontas row is added on every pass of the loop below, one per installment.
                Dim i35 As DateInterval
                i35 = DateInterval.Month
                Dim ano35a As String
                Dim ano35b As Date
                ano35a = Today
                ano35b = ano35a
                Dim Mode35b As String
                Dim Numerop35b As Double
                ' Mode35b holds the installment count as typed, and it drives the loop bound and
                ' the division below.
                Mode35b = parcelas.TextBox1.Text
                Numerop35b = Val(Mode35b)

                Dim diav As Date
                Dim diaproximo As Date
                diav = Today
                diaproximo = diav
                Dim vz As String
                Dim z As String
                Dim w As String
                Dim parcela As String
                ' vz is the count plus one and z starts at 1, so the loop runs count times. A
                ' count of 3 gives passes with z equal to 1, 2 and 3.
                vz = CDbl(Mode35b) + 1
                z = 1
                w = 1
                ' Each installment is the total divided by the count, rounded to two places, and
                ' the first one takes the remainder. For example, 100 in 3 gives 33,34, 33,33 and
                ' 33,33, which adds up to 100,00.
                parcela = CDbl(ValorTextBox.Text) / CDbl(Mode35b)
                ' With a count of 0 the loop body never runs, so nothing in this branch reaches
                ' UpdateAll.
                Do While CDbl(vz) > CDbl(z)
                    ' Every pass reloads both tables and adds fresh rows; the save at the end of
                    ' the pass commits them before the next Fill runs.
                    Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
                    Me.Tvendas2BindingSource.AddNew()
                    Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
                    Me.TcontasBindingSource.AddNew()
                    IdcancelaTextBox2.Text = gravaid.Text


                    ValorTextBox1.Text = FormatNumber(parcela, 2)
                    ' Only the first pass replaces the rounded share with the remainder, so the
                    ' installments add up to the total.
                    If CDbl(z) = 1 Then ValorTextBox1.Text = FormatNumber(CDbl(ValorTextBox.Text) - CDbl(ValorTextBox1.Text) * (CDbl(Mode35b) - 1), 2)
                    StatusTextBox1.Text = "Fechado"
                    NcaixaTextBox1.Text = txtncaixa.Text
                    OperadorTextBox1.Text = OperadorTextBox.Text
                    FormapagamentoTextBox1.Text = "Crédito"

                    IdcancelaTextBox1.Text = gravaid.Text
                    Numerop35b = Val(w)
                    ' Each installment's expected receipt date is one more month ahead of today.
                    diaproximo = DateAdd(i35, Numerop35b, ano35b)
                    PrevisaorecebimentoTextBox1.Text = diaproximo
                    ' z is a string, so + concatenates it, producing "Parcela 2 de 3" on the
                    ' second pass.
                    ParcelasTextBox1.Text = "Parcela " + z + " de " + parcelas.TextBox1.Text

                    Dim idvenda As String
                    Dim idvenda3 As String

                    ' The id is read again on each pass from the same current cell, so every
                    ' installment of one sale shares its prefix: "42-1", "42-2", "42-3".
                    idvenda = DataGridView1.CurrentCell.Value
                    VendaId.Text = DataGridView1.CurrentCell.Value + 1
                    idvenda3 = idvenda + 1
                    IdvendaParcelaTextBox.Text = idvenda3 + "-" + z

                    DataDateTimePicker1.Text = Today

                    ' Adding 1 to the string "1" gives the number 2, which is stored back as "2".
                    ' w moves in step with z and sets the month offset of the next date.
                    z = z + 1
                    w = w + 1

                    DescricaoTextBox.Text = "Venda em " + FormapagamentoTextBox1.Text
                    ClassificacaoTextBox.Text = "A Receber"
                    ValorliquidoTextBox.Text = ValorTextBox1.Text

                    FormaTextBox.Text = DatePart(DateInterval.Year, diaproximo)
                    ObservacoesTextBox.Text = PrevisaorecebimentoTextBox1.Text
                    VencimentoTextBox.Text = PrevisaorecebimentoTextBox1.Text
                    VencimentoTextBox1.Text = Today
                    SituacaoTextBox.Text = "Fechado"

                    ' As in the debit branch, the faturado value is the installment's net value
                    ' minus 1.
                    ValorfaturadoTextBox.Text = ValorliquidoTextBox.Text - 1
                    FormaPagamentoTextBox2.Text = FormapagamentoTextBox1.Text
                    Forma2TextBox.Text = DatePart(DateInterval.Month, diaproximo)
                    BandeiraTextBox.Text = TextBox2.Text
                    If Forma2TextBox.Text = 1 Then
                        MêsTextBox.Text = "Janeiro"
                    End If
                    If Forma2TextBox.Text = 2 Then
                        MêsTextBox.Text = "Fevereiro"
                    End If
                    If Forma2TextBox.Text = 3 Then
                        MêsTextBox.Text = "Março"
                    End If
                    If Forma2TextBox.Text = 4 Then
                        MêsTextBox.Text = "Abril"
                    End If
                    If Forma2TextBox.Text = 5 Then
                        MêsTextBox.Text = "Maio"
                    End If
                    If Forma2TextBox.Text = 6 Then
                        MêsTextBox.Text = "Junho"
                    End If
                    If Forma2TextBox.Text = 7 Then
                        MêsTextBox.Text = "Julho"
                    End If
                    If Forma2TextBox.Text = 8 Then
                        MêsTextBox.Text = "Agosto"
                    End If
                    If Forma2TextBox.Text = 9 Then
                        MêsTextBox.Text = "Setembro"
                    End If
                    If Forma2TextBox.Text = 10 Then
                        MêsTextBox.Text = "Outubro"
                    End If
                    If Forma2TextBox.Text = 11 Then
                        MêsTextBox.Text = "Novembro"
                    End If
                    If Forma2TextBox.Text = 12 Then
                        MêsTextBox.Text = "Dezembro"
                    End If
                    ' The receivable's due date repeats the installment's expected receipt date.
                    VencimentoTextBox.Text = PrevisaorecebimentoTextBox1.Text
                    VencimentoTextBox1.Text = Today
                    Me.Validate()

                    Me.TvendasBindingSource.EndEdit()
                    Me.Tvendas2BindingSource.EndEdit()
                    Me.TcontasBindingSource.EndEdit()
                    ' Saves on every pass; the first pass also commits the sale row added before
                    ' the loop.
                    Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
                Loop
            End If

            ' Reached after whichever payment branch ran, except a cancelled credit dialog, which
            ' leaves the method earlier.
            lbltroco.Visible = True
            lbltroco.Text = "Troco:"
            idcaixa.Focus()
            ' Disabling the entry group keeps a closed sale from being entered again on this form.
            GroupBox1.Enabled = False

            ' Prints the receipt in portrait orientation through PrintDocument1.
            PrintDocument1.DefaultPageSettings.Landscape = False
            PrintDocument1.Print()
            ' Stores the literal text "PrintDocument1.Print()" in FormCaixa's reimpressao box; it
            ' does not run the call.
            FormCaixa.reimpressao.Text = ("PrintDocument1.Print()")
        Else
            ' The warning path saves nothing, clears the received amount and returns focus so it
            ' can be typed again.
            MsgBox("   Ops... O Valor Recebido Não Cobre o Valor da Venda.   ", vbInformation, "Zenretor Sistema de Gerenciamento")
            txtrecebido.Text = ""

            txtrecebido.Focus()

        End If

    End Sub

End Class
