' Records a sale paid partly in cash and partly by card, then prints a receipt. pcomposto first
' shows the ParcelasEscolha dialog modally. For a credit card it writes the cash part as a
' "Dinheiro" sale, installment and receivable, then writes one card sale and one installment and
' receivable row per month. For a debit card it writes the cash part, then one card sale with a
' single installment and receivable. Each record goes through the same steps: Fill, AddNew,
' filling the bound text boxes, then EndEdit and TableAdapterManager.UpdateAll. The bound text
' boxes act as shared scratch space that each new row overwrites, and amounts come from
' parcelasComp or parcelasComp1.
Imports System.Drawing.Printing  'PARA IMPRIMIR
Imports System.IO                'PARA IMPRIMIR ARQUIVOS------------------------
Imports System.Data.SqlClient    'BANCO DE DADOS---------------------------------------------------
Imports Gerenciamento_com_PVD.SistemaDataSet

Partial Public Class fecharVenda2
    Inherits Form

    ''' <summary>
    ''' Runs the mixed-payment close. The dialog's answer picks one of three paths: voltax, credit
    ''' or debit. Each card path first records the cash amount and then the card amount, which is
    ''' the total in txtvalor1 minus that cash amount. Numbers are read from text boxes through
    ''' implicit conversion or CDbl, so every amount and count text must parse as a number in the
    ''' current culture.
    ''' </summary>
    Private Sub pcomposto()
        txtformapagamento.Text = "Composto"
        ' ShowDialog blocks until ParcelasEscolha closes. Its TextBox3 and escolha are read only
        ' after that point.
        ParcelasEscolha.ShowDialog()

        ' "-1" in the dialog's TextBox3 sends control to voltax. Nothing is written to the tables
        ' and the focus step at the end is skipped.
        If ParcelasEscolha.TextBox3.Text = "-1" Then
            voltax()
        Else

            ' The branch is chosen by the exact text "Crédito" or "Débito". Any other text skips
            ' both branches, writes nothing and only moves focus to idcaixa.
            If ParcelasEscolha.escolha.Text = "Crédito" Then
                ' txtformapagamento was set to "Composto" at the start, so this block runs unless
                ' the dialog changed that text.
                If txtformapagamento.Text = "Composto" Then
                    ' The text switches to "Dinheiro" so the first record written is the cash
                    ' part. FormapagamentoTextBox copies it below.
                    txtformapagamento.Text = "Dinheiro"
                    ' Fill reloads tvendas and AddNew makes a pending row. The text boxes set
                    ' below write into that row through their bindings.
                    Me.TvendasTableAdapter.Fill(SistemaDataSet.tvendas)
                    Me.TvendasBindingSource.AddNew()
                    ' Moves the grid's current cell to the last row, which is the row just added.
                    Me.TvendasDataGridView.CurrentCell = Me.TvendasDataGridView(0, Me.TvendasDataGridView.RowCount - 1)
                    Me.IdvendaTextBox.Text = gravaid.Text
                    Me.DataDateTimePicker.Text = CStr(Today)
                    ' The cash amount comes from parcelasComp.TextBox3. The same value is
                    ' subtracted from the total later to get the credit amount.
                    Me.ValorTextBox.Text = parcelasComp.TextBox3.Text
                    Me.StatusTextBox.Text = "Fechado"
                    Me.NcaixaTextBox.Text = txtncaixa.Text
                    Me.OperadorTextBox.Text = txtoperador.Text
                    Me.FormapagamentoTextBox.Text = txtformapagamento.Text
                    Me.ParcelasTextBox.Text = 1
                    Me.PrevisaorecebimentoTextBox.Text = CStr(Today)
                    Me.IdcancelaTextBox.Text = gravaid.Text
                    Me.IdcancelaTextBox1.Text = gravaid.Text
                    Me.IdcancelaTextBox2.Text = gravaid.Text
                    Me.IdcancelaTextBox3.Text = gravaid.Text


                    ' Mirrors the cash sale in tvendas2 as one installment with the same value,
                    ' payment text and receipt date of today.
                    Me.Tvendas2TableAdapter.Fill(SistemaDataSet.tvendas2)
                    Me.Tvendas2BindingSource.AddNew()
                    Me.ValorTextBox1.Text = Me.ValorTextBox.Text
                    Me.StatusTextBox1.Text = "Fechado"
                    Me.NcaixaTextBox1.Text = txtncaixa.Text
                    Me.OperadorTextBox1.Text = Me.OperadorTextBox.Text
                    Me.FormapagamentoTextBox1.Text = Me.FormapagamentoTextBox.Text
                    Me.PrevisaorecebimentoTextBox1.Text = CStr(Today)
                    Me.ParcelasTextBox1.Text = Me.ParcelasTextBox.Text
                    Me.IdcancelaTextBox1.Text = gravaid.Text


                    Dim b As String
                    Dim c As String
                    Dim d As String

                    ' The id base is the value in DataGridView1's current cell, plus one. For
                    ' example 42 gives VendaId 43 and IdvendaParcelaTextBox "43-1". The cell value
                    ' must be numeric.
                    b = Me.DataGridView1.CurrentCell.Value

                    Me.VendaId.Text = Me.DataGridView1.CurrentCell.Value + 1
                    c = CDbl(b) + 1
                    Me.IdvendaParcelaTextBox.Text = c & "-1"

                    Me.DataDateTimePicker1.Text = CStr(Today)
                    'Inserindo Conta 

                    Dim a As Date
                    Dim data As DateTime
                    a = Today
                    data = a

                    ' Adds the receivable for the cash part. FormaTextBox gets the year,
                    ' Forma2TextBox the month number and MêsTextBox the month name.
                    Me.TcontasTableAdapter.Fill(SistemaDataSet.tcontas)
                    Me.TcontasBindingSource.AddNew()
                    Me.DescricaoTextBox.Text = "Venda em " + FormapagamentoTextBox1.Text
                    Me.ClassificacaoTextBox.Text = "A Receber"
                    Me.ValorliquidoTextBox.Text = Me.ValorTextBox1.Text
                    Me.FormaTextBox.Text = DatePart(DateInterval.Year, data)
                    Me.ObservacoesTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text

                    Me.VencimentoTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                    Me.VencimentoTextBox1.Text = CStr(Today)
                    Me.SituacaoTextBox.Text = "Fechado"
                    Me.IdcancelaTextBox2.Text = gravaid.Text


                    ' For the cash part the billed amount equals the net amount with no percentage
                    ' taken off, unlike the card rows, and the card brand field is "sb".
                    Me.ValorfaturadoTextBox.Text = Me.ValorliquidoTextBox.Text
                    Me.FormaPagamentoTextBox2.Text = Me.FormapagamentoTextBox1.Text
                    Me.Forma2TextBox.Text = DatePart(DateInterval.Month, data)
                    Me.BandeiraTextBox.Text = "sb"

                    ' Comparing the text with an Integer converts the text to a number. DatePart
                    ' returns 1 to 12, so exactly one of these twelve tests matches; for example 3
                    ' gives "Março".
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

                    ' Both due-date fields end as today, replacing the receipt date copied in
                    ' above. For the cash part that is the same date.
                    Me.VencimentoTextBox.Text = CStr(Today)
                    Me.VencimentoTextBox1.Text = CStr(Today)
                End If

                ' This save sits outside the inner If, so it runs on every credit path. EndEdit on
                ' all three binding sources pushes the bound text box values into their pending
                ' rows before UpdateAll writes them. Skipping EndEdit could leave the last edits
                ' out of the save.
                Me.Validate()
                Me.TvendasBindingSource.EndEdit()
                Me.Tvendas2BindingSource.EndEdit()
                Me.TcontasBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
                ' Switches the screen to the paid state: the received amount becomes read-only and
                ' the change shows zero.
                txtrecebido.BorderStyle = BorderStyle.None
                txtrecebido.ReadOnly = True
                ' Ativando Labels e objetos invisíveis
                txttroco.Visible = True
                txttroco.Text = "R$ 0,00"
                txtvalor.ForeColor = Color.Red
                GroupBox1.Visible = False
                Panel1.Visible = True
                lbltroco.Visible = True
                lbltroco.Text = "Troco:"
                Panel6.Visible = True
                ' TextBox1 receives the percentage later deducted from each installment's billed
                ' value. JP is used when the installment count is above 1 and JN otherwise; for
                ' example a count of "3" picks TextBoxJP.
                If CDbl(parcelasComp.TextBox1.Text) > 1 Then
                    TextBox1.Text = parcelasComp.TextBoxJP.Text
                Else
                    TextBox1.Text = parcelasComp.TextBoxJN.Text
                End If
                Dim txtval2 As Double
                ' txtval2 is the cash amount again, now as a Double for the subtraction below.
                txtval2 = parcelasComp.TextBox3.Text
                ' TextBox2 becomes the card brand field and the suffix of each installment's
                ' description.
                TextBox2.Text = parcelasComp.TextBox2.Text
                ' Final da ativação

                Dim valor1 As Double
                Dim valor2 As DateInterval

                ' valor1 is the full sale total, and txtrecebido shows it in currency format.
                valor1 = txtvalor1.Text
                txtrecebido.Text = valor1.ToString("C")


                ' Refilling tvendas here comes after the UpdateAll above wrote the cash row. This
                ' adds a second sale row for the card part.
                Me.TvendasTableAdapter.Fill(SistemaDataSet.tvendas)
                Me.TvendasBindingSource.AddNew()
                Me.TvendasDataGridView.CurrentCell = Me.TvendasDataGridView(0, Me.TvendasDataGridView.RowCount - 1)
                ' The card sale gets id gravaid + 1, so it differs from the cash row's gravaid.
                ' IdcancelaTextBox still gets gravaid, which links both rows.
                Me.IdvendaTextBox.Text = CDbl(gravaid.Text) + 1
                Me.DataDateTimePicker.Text = CStr(Today)
                ' The card amount is the total minus the cash amount: a total of 300 with 100 in
                ' cash leaves 200.
                Me.ValorTextBox.Text = CStr(valor1 - txtval2)
                Me.StatusTextBox.Text = "Fechado"
                Me.NcaixaTextBox.Text = txtncaixa.Text
                Me.OperadorTextBox.Text = txtoperador.Text
                Me.FormapagamentoTextBox.Text = "Crédito"
                ' The card sale stores the installment count typed in parcelasComp.TextBox1.
                Me.ParcelasTextBox.Text = parcelasComp.TextBox1.Text
                Me.IdcancelaTextBox.Text = gravaid.Text

                valor2 = DateInterval.Month
                Dim data1 As String
                Dim data2 As Date
                data1 = Today
                data2 = data1

                Dim par1 As String
                Dim par2 As Double
                par1 = 1
                par2 = Val(par1)

                Me.PrevisaorecebimentoTextBox.Text = CStr(Today)
                Dim valor3 As DateInterval
                valor3 = DateInterval.Month
                Dim data3 As String
                Dim data4 As Date
                data3 = Today
                ' data4 holds today's date after a round trip through a string. Every installment
                ' date is counted from it.
                data4 = data3

                Dim qtdparcelasComp As String
                Dim varI As String
                Dim varI2 As Double
                Dim varV As String
                Dim varV2 As Double
                qtdparcelasComp = parcelasComp.TextBox1.Text
                varV2 = Val(qtdparcelasComp)
                Dim datahj As Date
                datahj = Today
                Dim DatahjBusiness As Date
                DatahjBusiness = datahj
                ' varI is the count plus one and serves as the loop bound; contador starts at 1.
                varI = CDbl(qtdparcelasComp) + 1
                Dim contador As String
                contador = 1
                Dim contprod As String
                contprod = 1
                Dim parcelatotal As String
                ' Each installment is the card amount divided by the count. For 200 over 3 this is
                ' 66,666..., shown at two places as 66,67.
                parcelatotal = CDbl(ValorTextBox.Text) / CDbl(qtdparcelasComp)


                ' Runs once per installment: a count of 3 gives varI 4, so contador takes the
                ' values 1, 2 and 3. Each pass writes one tvendas2 row and one tcontas row and
                ' saves them.
                While CDbl(varI) > CDbl(contador)

                    Dim a As String
                    Dim c As String
                    Dim d As String



                    ' Each refill of tvendas2 follows the UpdateAll that wrote the previous pass's
                    ' rows. Refilling therefore never meets a row of this table still waiting to
                    ' be saved.
                    Me.Tvendas2TableAdapter.Fill(SistemaDataSet.tvendas2)
                    Me.Tvendas2BindingSource.AddNew()
                    ValorTextBox1.Text = FormatNumber(parcelatotal, 2)
                    Me.StatusTextBox1.Text = "Fechado"
                    Me.NcaixaTextBox1.Text = txtncaixa.Text
                    Me.OperadorTextBox1.Text = Me.OperadorTextBox.Text
                    Me.FormapagamentoTextBox1.Text = "Crédito"
                    Me.IdcancelaTextBox1.Text = gravaid.Text

                    varV2 = Val(contprod)
                    ' Installment n is due n months after today, because contprod starts at 1.
                    ' DateAdd clamps to the month's end, so 31 January plus one month gives the
                    ' last day of February.
                    DatahjBusiness = DateAdd(valor3, varV2, data4)

                    Me.PrevisaorecebimentoTextBox1.Text = CStr(DatahjBusiness)
                    ' Gives labels such as "Parcela 2 de 3". contador is still the current
                    ' installment's number here, because it is raised only further down.
                    Me.ParcelasTextBox1.Text = "Parcela " & contador & " de " & parcelasComp.TextBox1.Text

                    ' The id base is read again on each pass. While the current cell stays the
                    ' same, all installments share a prefix: "43-1", "43-2", "43-3".
                    a = Me.DataGridView1.CurrentCell.Value

                    Me.VendaId.Text = Me.DataGridView1.CurrentCell.Value + 1
                    Me.IdvendaParcelaTextBox.Text = CStr(CDbl(a) + 1) & "-" & contador

                    Me.DataDateTimePicker1.Text = CStr(Today)
                    Me.DataDateTimePicker1.Text = CStr(Today)
                    ' Both counters rise only after the number, label and date of this installment
                    ' are set, so the first pass uses 1 throughout.
                    contador = CDbl(contador) + 1
                    contprod = CDbl(contprod) + 1

                    'Inserindo Conta 

                    Me.TcontasTableAdapter.Fill(SistemaDataSet.tcontas)
                    ' Adds one receivable per installment. Its net value is the rounded
                    ' installment amount.
                    Me.TcontasBindingSource.AddNew()
                    Me.DescricaoTextBox.Text = "Venda em Crédito - " & TextBox2.Text
                    Me.ClassificacaoTextBox.Text = "A Receber"
                    Me.ValorliquidoTextBox.Text = Me.ValorTextBox1.Text
                    ' Each installment takes the year, month and receipt date of its own month,
                    ' counted one month apart from today. The due date fields stay today's.
                    Me.FormaTextBox.Text = DatePart(DateInterval.Year, DatahjBusiness)
                    Me.ObservacoesTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text

                    Me.VencimentoTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                    Me.VencimentoTextBox1.Text = CStr(Today)
                    Me.SituacaoTextBox.Text = "Fechado"
                    Me.IdcancelaTextBox2.Text = gravaid.Text

                    ' The billed value is the installment minus TextBox1 percent. 66,67 at 3 gives
                    ' 66,67 − 2,0001 = 64,6699, which is stored as 64,67.
                    d = CDbl(ValorliquidoTextBox.Text) - ((CDbl(ValorliquidoTextBox.Text) * CDbl(TextBox1.Text)) / 100)

                    Me.ValorfaturadoTextBox.Text = FormatNumber(d, 2)
                    Me.FormaPagamentoTextBox2.Text = "Crédito"
                    ' Uses the month of this installment's date, so an installment due in March
                    ' stores 3 and gets "Março" below.
                    Me.Forma2TextBox.Text = CStr(DatePart(DateInterval.Month, DatahjBusiness))
                    Me.BandeiraTextBox.Text = Me.TextBox2.Text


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

                    Me.VencimentoTextBox.Text = CStr(Today)
                    Me.VencimentoTextBox1.Text = CStr(Today)
                    ' Saving inside the loop writes each installment's rows before the next Fill.
                    ' The first pass also writes the card sale row added before the loop.
                    Me.Validate()
                    Me.TvendasBindingSource.EndEdit()
                    Me.Tvendas2BindingSource.EndEdit()
                    Me.TcontasBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)


                End While

                ' After every installment is saved, dinh runs, and then PrintDocument4 is printed
                ' in portrait.
                dinh()
                PrintDocument4.DefaultPageSettings.Landscape = False
                PrintDocument4.Print()
            ElseIf ParcelasEscolha.escolha.Text = "Débito" Then

                ' The debit path records the cash part as the credit path does, but reads its
                ' amounts from parcelasComp1.
                If txtformapagamento.Text = "Composto" Then
                    txtformapagamento.Text = "Dinheiro"
                    Me.TvendasTableAdapter.Fill(SistemaDataSet.tvendas)
                    Me.TvendasBindingSource.AddNew()
                    Me.TvendasDataGridView.CurrentCell = Me.TvendasDataGridView(0, Me.TvendasDataGridView.RowCount - 1)
                    Me.IdvendaTextBox.Text = gravaid.Text
                    Me.DataDateTimePicker.Text = CStr(Today)
                    ' Cash amount from parcelasComp1.TextBox3. It is subtracted from the total
                    ' later to get the debit amount.
                    Me.ValorTextBox.Text = parcelasComp1.TextBox3.Text
                    Me.StatusTextBox.Text = "Fechado"
                    Me.NcaixaTextBox.Text = txtncaixa.Text
                    Me.OperadorTextBox.Text = txtoperador.Text
                    Me.FormapagamentoTextBox.Text = txtformapagamento.Text
                    Me.ParcelasTextBox.Text = 1
                    Me.PrevisaorecebimentoTextBox.Text = CStr(Today)
                    Me.IdcancelaTextBox.Text = gravaid.Text
                    Me.IdcancelaTextBox1.Text = gravaid.Text
                    Me.IdcancelaTextBox2.Text = gravaid.Text
                    Me.IdcancelaTextBox3.Text = gravaid.Text


                    Me.Tvendas2TableAdapter.Fill(SistemaDataSet.tvendas2)
                    Me.Tvendas2BindingSource.AddNew()
                    Me.ValorTextBox1.Text = Me.ValorTextBox.Text
                    Me.StatusTextBox1.Text = "Fechado"
                    Me.NcaixaTextBox1.Text = txtncaixa.Text
                    Me.OperadorTextBox1.Text = Me.OperadorTextBox.Text
                    Me.FormapagamentoTextBox1.Text = Me.FormapagamentoTextBox.Text
                    Me.PrevisaorecebimentoTextBox1.Text = CStr(Today)
                    Me.ParcelasTextBox1.Text = Me.ParcelasTextBox.Text
                    Me.IdcancelaTextBox1.Text = gravaid.Text

                    Dim a As String
                    Dim b As String
                    Dim c As String

                    ' Same id scheme as the credit path: the current cell value plus one, with the
                    ' suffix "-1".
                    a = Me.DataGridView1.CurrentCell.Value

                    Me.VendaId.Text = Me.DataGridView1.CurrentCell.Value + 1
                    b = CDbl(a) + 1
                    Me.IdvendaParcelaTextBox.Text = b & "-1"

                    Me.DataDateTimePicker1.Text = CStr(Today)
                    'Inserindo Conta 

                    Dim data As Date
                    Dim dataConta As DateTime
                    data = Today
                    dataConta = data

                    Me.TcontasTableAdapter.Fill(SistemaDataSet.tcontas)
                    Me.TcontasBindingSource.AddNew()
                    Me.DescricaoTextBox.Text = "Venda em " + FormapagamentoTextBox1.Text
                    Me.ClassificacaoTextBox.Text = "A Receber"
                    Me.ValorliquidoTextBox.Text = Me.ValorTextBox1.Text
                    Me.FormaTextBox.Text = DatePart(DateInterval.Year, dataConta)
                    Me.ObservacoesTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text

                    Me.VencimentoTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                    Me.VencimentoTextBox1.Text = CStr(Today)
                    Me.SituacaoTextBox.Text = "Fechado"
                    Me.IdcancelaTextBox2.Text = gravaid.Text


                    ' As with the credit path's cash part, there is no percentage deduction and
                    ' the brand is "sb".
                    Me.ValorfaturadoTextBox.Text = Me.ValorliquidoTextBox.Text
                    Me.FormaPagamentoTextBox2.Text = Me.FormapagamentoTextBox1.Text
                    Me.Forma2TextBox.Text = DatePart(DateInterval.Month, dataConta)
                    Me.BandeiraTextBox.Text = "sb"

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

                    Me.VencimentoTextBox.Text = CStr(Today)
                    Me.VencimentoTextBox1.Text = CStr(Today)


                End If

                ' Runs whether or not the inner block added rows. EndEdit comes before UpdateAll
                ' so the pending cash rows include the bound values.
                Me.Validate()
                Me.TvendasBindingSource.EndEdit()
                Me.Tvendas2BindingSource.EndEdit()
                Me.TcontasBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

                'Modificador debito
                If CDbl(parcelasComp1.TextBox1.Text) > 1 Then
                    ' Picks the percentage deducted from the debit amount: JP when parcelasComp1's
                    ' count is above 1, JN otherwise.
                    TextBox1.Text = parcelasComp1.TextBoxJP.Text
                Else
                    TextBox1.Text = parcelasComp1.TextBoxJN.Text
                End If
                TextBox2.Text = parcelasComp1.TextBox2.Text
                Dim txtval2 As Double
                ' Cash amount as a Double for the subtraction that gives the debit amount.
                txtval2 = parcelasComp1.TextBox3.Text
                TextBox2.Text = parcelasComp1.TextBox2.Text
                ' Final da ativação
                Dim valor1 As Double
                Dim valor2 As DateInterval
                ' Sale total, shown in currency format as the received amount.
                valor1 = txtvalor1.Text
                txtrecebido.Text = valor1.ToString("C")
                txtrecebido.BorderStyle = BorderStyle.None
                txtrecebido.ReadOnly = True
                ' Ativando Labels e objetos invisíveis
                txttroco.Visible = True
                txttroco.Text = "R$ 0,00"
                txtvalor.ForeColor = Color.Red
                Panel1.Visible = True
                GroupBox1.Visible = False
                lbltroco.Visible = True
                lbltroco.Text = "Troco:"
                Panel6.Visible = True
                'Preparando as parcelas

                Me.TvendasTableAdapter.Fill(SistemaDataSet.tvendas)
                ' Adds the card sale for the debit part. It gets id gravaid + 1, payment "Débito"
                ' and one installment.
                Me.TvendasBindingSource.AddNew()
                Me.TvendasDataGridView.CurrentCell = Me.TvendasDataGridView(0, Me.TvendasDataGridView.RowCount - 1)
                Me.IdvendaTextBox.Text = CDbl(gravaid.Text) + 1
                Me.DataDateTimePicker.Text = CStr(Today)
                ' Debit amount is the total minus cash: 300 − 100 = 200.
                Me.ValorTextBox.Text = CStr(valor1 - txtval2)
                Me.StatusTextBox.Text = "Fechado"
                Me.NcaixaTextBox.Text = txtncaixa.Text
                Me.OperadorTextBox.Text = txtoperador.Text
                Me.FormapagamentoTextBox.Text = "Débito"
                Me.ParcelasTextBox.Text = 1
                Me.PrevisaorecebimentoTextBox.Text = CStr(Today)
                Me.IdcancelaTextBox.Text = gravaid.Text


                valor2 = DateInterval.Month
                Dim data1 As String
                Dim data2 As Date
                data1 = Today
                data2 = data1

                Dim par1 As String
                Dim par2 As Double
                par1 = 1
                par2 = Val(par1)

                Me.PrevisaorecebimentoTextBox.Text = CStr(Today)


                ' The debit part is a single installment for the whole amount, with a receipt date
                ' of today. It is not spread over months.
                Me.Tvendas2TableAdapter.Fill(SistemaDataSet.tvendas2)
                Me.Tvendas2BindingSource.AddNew()
                Me.ValorTextBox1.Text = Me.ValorTextBox.Text
                Me.StatusTextBox1.Text = "Fechado"
                Me.NcaixaTextBox1.Text = txtncaixa.Text
                Me.OperadorTextBox1.Text = Me.OperadorTextBox.Text
                Me.FormapagamentoTextBox1.Text = Me.FormapagamentoTextBox.Text
                Me.PrevisaorecebimentoTextBox1.Text = CStr(Today)
                Me.ParcelasTextBox1.Text = 1
                Dim varI As String
                Dim varV As String
                Dim varV2 As Double

                ' Same id base as before; for example 42 gives VendaId 43 and "43-1".
                varI = Me.DataGridView1.CurrentCell.Value

                Me.VendaId.Text = Me.DataGridView1.CurrentCell.Value + 1
                varV = CDbl(varI) + 1
                Me.IdvendaParcelaTextBox.Text = varV & "-1"

                Me.DataDateTimePicker1.Text = CStr(Today)
                Me.IdcancelaTextBox1.Text = gravaid.Text
                'Inserindo Conta 

                Dim datahj As Date
                Dim datahjBusiness As DateTime
                datahj = Today
                datahjBusiness = datahj

                Me.TcontasTableAdapter.Fill(SistemaDataSet.tcontas)
                ' Adds a single receivable whose year, month and dates all come from today.
                Me.TcontasBindingSource.AddNew()
                Me.DescricaoTextBox.Text = "Venda em " & FormapagamentoTextBox1.Text & " - " & TextBox2.Text
                Me.ClassificacaoTextBox.Text = "A Receber"
                Me.ValorliquidoTextBox.Text = Me.ValorTextBox1.Text
                Me.FormaTextBox.Text = DatePart(DateInterval.Year, datahjBusiness)
                Me.ObservacoesTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text

                Me.VencimentoTextBox.Text = Me.PrevisaorecebimentoTextBox1.Text
                Me.VencimentoTextBox1.Text = CStr(Today)
                Me.SituacaoTextBox.Text = "Fechado"
                Me.IdcancelaTextBox2.Text = gravaid.Text

                Dim var4 As String

                ' The billed value is the amount minus TextBox1 percent: 200 at 2 gives 200 − 4 =
                ' 196, stored as 196,00.
                var4 = (CDbl(Me.ValorliquidoTextBox.Text) - ((CDbl(Me.ValorliquidoTextBox.Text) * CDbl(TextBox1.Text)) / 100))
                Me.ValorfaturadoTextBox.Text = FormatNumber(var4, 2)
                Me.FormaPagamentoTextBox2.Text = Me.FormapagamentoTextBox1.Text
                Me.Forma2TextBox.Text = CStr(DatePart(DateInterval.Month, datahjBusiness))
                Me.BandeiraTextBox.Text = Me.TextBox2.Text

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

                Me.VencimentoTextBox.Text = CStr(Today)
                Me.VencimentoTextBox1.Text = CStr(Today)

                ' A single save writes the debit sale, its installment and its receivable
                ' together.
                Me.Validate()
                Me.TvendasBindingSource.EndEdit()
                Me.Tvendas2BindingSource.EndEdit()
                Me.TcontasBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

                ' Prints PrintDocument5 in portrait once the debit rows are saved.
                PrintDocument5.DefaultPageSettings.Landscape = False
                PrintDocument5.Print()
            End If

            ' Reached after either card path, and also when escolha matched neither; it returns
            ' focus to idcaixa.
            idcaixa.Select()
            idcaixa.Focus()
        End If
    End Sub

End Class
