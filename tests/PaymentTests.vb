' The till's payment screen (fecharVenda2): a sale of two products (10,50 + 7,25) opened in the till, then F4.
' Receipts go to the default printer (CUPS PDF) and are read back from the PDF.
Public Class PaymentTests

    ''' <summary>
    ''' Receipts are looked for as PDF files in the PDF folder under the user's home directory,
    ''' which Printed scans.
    ''' </summary>
    Private Shared ReadOnly PdfDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ' A fresh install with the store data (none with noConf1), two products in stock, a credit and a
    ' debit card, and the till open with both sold once.
    Private Shared Function OpenSale(Optional noConf1 As Boolean = False) As FormCaixa
        App.Start()
        ' conf1 holds the store data the receipt prints (MERCADO TESTE, RUA A, 10, PDV: 1); with
        ' noConf1 it stays empty for the layout test.
        If Not noConf1 Then Db.Exec("INSERT INTO conf1 (Estabelecimento, Endereco, Cidade, CNPJ, NdoCaixa) VALUES ('Mercado Teste', 'Rua A, 10', 'Cidade', '12345678000190', '1')")
        ' Per product: name, sale price, barcode, quantity sold, stock. Arroz starts at 0 sold and
        ' 20 in stock, Feijao at 3 and 10, so after one of each is sold the finish checks expect
        ' 1|19 and 4|9.
        For Each p In {New Object() {"Arroz", 10.5, "789001", 0, 20}, New Object() {"Feijao", 7.25, "789002", 3, 10}}
            Db.Exec("INSERT INTO trecebermercadorias (""nota fiscal"", produtorecebido, fornecedor, validade, precovenda, precocompra, quantidadecomprada, datacompra, codbarras, lote, quantidadevendida, quantdadeestoque, status, baixa) " &
                    "VALUES ('1', ?, 'Fornecedor', '2030-01-01', ?, 1, 30, '2025-01-01', ?, 'L1', ?, ?, 'Ativo', 0)", p)
        Next
        ' Visa credit at 2,5 % per sale and 4 % for instalments; the fraction columns and the
        ' typed % columns are seeded the way the cards form stores them.
        Db.Exec("INSERT INTO tcartao (bandeira, txjuros, txparcelado, tipo, txjurosM, txparceladoM) VALUES ('Visa', 0.025, 0.04, 'Crédito', '2,5', '4')")
        ' Elo debit at 1,5 %, the rate the debit test nets from the sale.
        Db.Exec("INSERT INTO tcartao (bandeira, txjuros, txparcelado, tipo, txjurosM, txparceladoM) VALUES ('Elo', 0.015, 0.015, 'Débito', '1,5', '1,5')")
        App.Login("pdv", "pdv")
        Dim cx = Forms.FormCaixa
        ' Each barcode followed by Enter adds that product to the sale: 10,50 + 7,25 = 17,75.
        For Each code In {"789001", "789002"}
            cx.codigodoproduto.Text = code
            Ui.Key(cx.codigodoproduto, Keys.Enter)
        Next
        Return cx
    End Function

    ''' <summary>
    ''' Shared by OnDialog and Pay: an exception caught inside a posted callback is kept here, since
    ''' it would not reach the test otherwise; Pay clears it before F4 and rethrows it once the
    ''' screen has closed.
    ''' </summary>
    Private Shared failure As Exception

    ' Runs act on the program's dialog of that name once it shows (outside the helper's timer tick, so Close works).
    ' A failure closes the dialog and is raised by Pay.
    Private Shared Sub OnDialog(name As String, act As Action(Of Form))
        ' Posting with BeginInvoke runs act from the dialog's own message loop once it is shown,
        ' not inside the call that spotted it.
        Dialogs.OnForm(name, Sub(f) f.BeginInvoke(New Action(Sub()
                                                                  Try
                                                                      act(f)
                                                                  Catch ex As Exception
                                                                      failure = ex
                                                                      ' Closing on failure ends the dialog's modal loop so
                                                                      ' the payment screen, and then Pay, can return and
                                                                      ' raise the error.
                                                                      f.Close()
                                                                  End Try
                                                              End Sub)))
    End Sub

    ' The credit card dialog, when it shows: three instalments, confirmed.
    Private Shared Sub ThreeInstalments()
        OnDialog("parcelas", Sub(d)
                                 ' CType fails if the form named parcelas isn't of that type, and
                                 ' the failure is kept like any other.
                                 Dim p = CType(d, parcelas)
                                 p.TextBox1.Text = "3"
                                 p.Button1.PerformClick()
                             End Sub)
    End Sub

    ' F4 in the till opens the payment screen; pay runs on it once it shows (the posted call runs in its modal loop),
    ' and this returns when it has closed.
    Private Shared Sub Pay(cx As FormCaixa, pay As Action(Of fecharVenda2))
        failure = Nothing
        cx.BeginInvoke(New Action(Sub()
                                      ' Forms.fecharVenda2 is read when the posted call runs, so
                                      ' it is the instance F4 has just shown.
                                      Dim f = Forms.fecharVenda2
                                      Try
                                          pay(f)
                                      Catch ex As Exception
                                          failure = ex
                                          ' Closing the screen on failure lets the F4 key press
                                          ' return, so the rethrow below happens instead of a
                                          ' hang.
                                          f.Close()
                                      End Try
                                  End Sub))
        Ui.Key(cx.codigodoproduto, Keys.F4)
        ' ExceptionDispatchInfo rethrows with the original stack trace, so the report points at
        ' the assertion that failed inside the screen.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' The text of the first page printed after the given moment, or "" if none lands within the wait.
    Private Shared Function Printed(since As Date, Optional waitMs As Integer = 15000) As String
        Dim limit = Date.Now.AddMilliseconds(waitMs)
        Do
            ' Takes any PDF written at or after since; with no folder the empty array means
            ' waiting until the limit, and with several new files whichever GetFiles lists first
            ' is read.
            Dim pdf = If(Directory.Exists(PdfDir), Directory.GetFiles(PdfDir, "*.pdf"), {}).Where(Function(p) File.GetLastWriteTime(p) >= since).FirstOrDefault()
            If pdf IsNot Nothing Then
                ' Waits half a second before reading, as a file just seen may still be being
                ' written.
                Threading.Thread.Sleep(500)
                ' -layout keeps each receipt line's columns together and '-' sends the text to
                ' standard output, read as UTF-8 so words like Crédito match.
                Dim ps As New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
                Using pr = Process.Start(ps)
                    Return pr.StandardOutput.ReadToEnd()
                End Using
            End If
            Threading.Thread.Sleep(200)
        Loop While Date.Now < limit
        Return ""
    End Function

    Private Shared Function Rows(sql As String) As List(Of DataRow)
        Return Db.Table(sql).Rows.Cast(Of DataRow)().ToList()
    End Function

    ' The rows of a query, each as its columns' text joined by "|".
    Private Shared Function Texts(sql As String) As String()
        ' String.Join uses each value's ToString, so doubles show with the decimal comma (17,75)
        ' and NULLs as empty text.
        Return Rows(sql).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub CashRefusesTooLittleThenStoresPrintsAndFinishTakesTheStock()
        Dim cx = OpenSale()
        Dim since = Date.Now
        Dim troco = "", refused = ""
        Pay(cx, Sub(f)
                    ' The screen opens with the sale's total, 17,75.
                    Assert.Equal("R$ 17,75", f.txtvalor.Text)
                    ' Button3 chooses cash.
                    f.Button3.PerformClick()
                    f.txtrecebido.Text = "10"
                    Ui.Key(f.txtrecebido, Keys.Enter)
                    ' 10 doesn't cover 17,75: the message, the cleared received box and the count
                    ' of sales, still 0, are captured together and asserted after Pay.
                    refused = Dialogs.Last() & "|" & f.txtrecebido.Text & "|" & Rows("SELECT * FROM tvendas").Count
                    f.txtrecebido.Text = "20"
                    Ui.Key(f.txtrecebido, Keys.Enter)
                    ' 20 received against 17,75 leaves 2,25 in change.
                    troco = f.txttroco.Text
                    ' Enter in idcaixa finishes the sale and closes the screen.
                    Ui.Key(f.idcaixa, Keys.Enter)
                End Sub)
        Assert.Equal("   Ops... O Valor Recebido Não Cobre o Valor da Venda.   ||0", refused)
        Assert.Equal("R$ 2,25", troco)
        ' The sale takes id 3 and idcancela repeats it; one instalment of the whole 17,75 in cash.
        Assert.Equal({"3|17,75|Fechado|1|pdv|Dinheiro|1|3"}, Texts("SELECT idvenda, valor, status, ncaixa, operador, formapagamento, parcelas, idcancela FROM tvendas"))
        Assert.Equal({"17,75|Dinheiro|1|3-1|3"}, Texts("SELECT valor, formapagamento, parcelas, idvendaParcela, idcancela FROM tvendas2"))
        ' The receivable's gross and net are both 17,75, as cash carries no card rate, and its
        ' bandeira is 'sb'.
        Assert.Equal({"Venda em Dinheiro|A Receber|17,75|17,75|sb|3"}, Texts("SELECT descricao, classificacao, valorliquido, valorfaturado, bandeira, idcancela FROM tcontas"))
        Dim receipt = Printed(since)
        ' The receipt upper-cases the store data and the product names, numbering each line, and
        ' shows 20,00 received and 2,25 change.
        For Each s In {"MERCADO TESTE", "RUA A, 10", "PDV: 1", "1 ARROZ", "2 FEIJAO", "SUBTOTAL: R$ 7,25", "R$ 17,75", "R$ 20,00", "TROCO R$ 2,25", "VENDA ID Cod: 3", "TOTAL DE ITENS 2", "FORMA DE PAGAMENTO: Dinheiro", "Operador(a): pdv"}
            Assert.Contains(s, receipt)
        Next
        ' Finish: the sold quantities leave the stock and add to the sold count; the till is clean.
        Assert.Equal({"1|19", "4|9"}, Texts("SELECT quantidadevendida, quantdadeestoque FROM trecebermercadorias ORDER BY idproduto"))
        ' After finishing, the till list is empty, its total back to '0' and hidden.
        Assert.Equal(0, cx.ListView1.Items.Count)
        Assert.Equal("0", cx.somado.Text)
        Assert.False(cx.somado.Visible)
        Assert.False(Forms.fecharVenda2.Visible)
    End Sub

    <Fact>
    Public Sub TicketStoresOutrosAndPrints()
        Dim cx = OpenSale()
        Dim since = Date.Now
        Pay(cx, Sub(f)
                    ' F4 in the received box picks the Outros method.
                    Ui.Key(f.txtrecebido, Keys.F4)
                    ' The exact amount is received, so the change is 0,00.
                    f.txtrecebido.Text = "17,75"
                    Ui.Key(f.txtrecebido, Keys.Enter)
                    Ui.Key(f.idcaixa, Keys.Enter)
                End Sub)
        Assert.Equal({"3|Outros"}, Texts("SELECT idvenda, formapagamento FROM tvendas"))
        Assert.Equal({"Venda em Outros"}, Texts("SELECT descricao FROM tcontas"))
        Dim receipt = Printed(since)
        Assert.Contains("FORMA DE PAGAMENTO: Outros", receipt)
        Assert.Contains("TROCO R$ 0,00", receipt)
    End Sub

    <Fact>
    Public Sub CtrlAfterTheAmountStoresWithoutPrinting()
        Dim cx = OpenSale()
        Dim since = Date.Now
        Dim title = ""
        Pay(cx, Sub(f)
                    f.txtrecebido.Text = "50"
                    ' Ctrl instead of Enter after the amount takes the sale without printing; the
                    ' title names that mode and the change is 50 − 17,75 = 32,25.
                    Ui.Key(f.txtrecebido, Keys.ControlKey)
                    title = f.Label1.Text & "|" & f.txttroco.Text
                    Ui.Key(f.idcaixa, Keys.Enter)
                End Sub)
        Assert.Equal("Forma de Pagamento: Dinheiro - Sem Impressão|R$ 32,25", title)
        Assert.Equal({"3|17,75|Dinheiro"}, Texts("SELECT idvenda, valor, formapagamento FROM tvendas"))
        Assert.Equal({"3-1"}, Texts("SELECT idvendaParcela FROM tvendas2"))
        Assert.Single(Rows("SELECT * FROM tcontas"))
        ' No PDF may appear within 4 seconds, so the empty text Printed returns is the pass.
        Assert.Equal("", Printed(since, 4000))
    End Sub

    <Fact>
    Public Sub CreditInInstalmentsStoresEachInstalmentNetOfTheRateAndPrints()
        Dim cx = OpenSale()
        Dim since = Date.Now
        ' Registered before Pay so the handler is waiting when the credit dialog shows.
        ThreeInstalments()
        Pay(cx, Sub(f)
                    ' Button5 picks credit, which opens the instalments dialog.
                    f.Button5.PerformClick()
                    Ui.Key(f.idcaixa, Keys.Enter)
                End Sub)
        ' The sale keeps the full 17,75 with 3 instalments; tvendas2 splits it as 5,91 + 5,92 +
        ' 5,92 = 17,75, since three rounded thirds of 5,92 would make 17,76.
        Assert.Equal({"3|17,75|Crédito|3"}, Texts("SELECT idvenda, valor, formapagamento, parcelas FROM tvendas"))
        ' The first instalment takes the cent that the split leaves over, and instalment n falls due n months after the sale.
        Assert.Equal({"Parcela 1 de 3|5,91|3-1", "Parcela 2 de 3|5,92|3-2", "Parcela 3 de 3|5,92|3-3"}, Texts("SELECT parcelas, valor, idvendaParcela FROM tvendas2 ORDER BY idvenda"))
        Dim months = {1, 2, 3}.Select(Function(n) Today.AddMonths(n))
        ' Due dates are today plus 1, 2 and 3 months, compared as dates only; the tcontas check
        ' that follows nets 4 % from each: 5,91 × 0,96 = 5,67 and 5,92 × 0,96 = 5,68, with forma2
        ' the due month.
        Assert.Equal(months, Rows("SELECT previsaorecebimento FROM tvendas2 ORDER BY idvenda").Select(Function(r) CDate(r(0)).Date))
        ' Each instalment less the card's 4 % for instalments, in the month it falls due.
        Assert.Equal(months.Select(Function(d, i) "Venda em Crédito - Visa|" & If(i = 0, "5,91|5,67", "5,92|5,68") & "|Visa|" & d.Month),
                     Texts("SELECT descricao, valorliquido, valorfaturado, bandeira, forma2 FROM tcontas ORDER BY cod"))
        Dim receipt = Printed(since)
        Assert.Contains("FORMA DE PAGAMENTO: Crédito", receipt)
        ' The receipt shows the instalment count with two digits and the 5,92 amount.
        Assert.Contains("FINANCIAMENTO EM 03 X R$ 5,92", receipt)
        ' The stock leaves once for the sale, not once per instalment.
        Assert.Equal({"1|19", "4|9"}, Texts("SELECT quantidadevendida, quantdadeestoque FROM trecebermercadorias ORDER BY idproduto"))
    End Sub

    <Fact>
    Public Sub CreditCancelledInTheCardDialogStoresNothing()
        Dim cx = OpenSale()
        Dim after = ""
        ' Button2 cancels the instalments dialog.
        OnDialog("parcelas", Sub(d) CType(d, parcelas).Button2.PerformClick())
        Pay(cx, Sub(f)
                    Ui.Key(f.txtrecebido, Keys.F2)
                    ' After the cancel the dialog's box holds -1 and the received box is empty.
                    after = Forms.parcelas.TextBox1.Text & "|" & f.txtrecebido.Text
                    ' Escape leaves the screen; nothing is stored and the till keeps both items.
                    Ui.Key(f.txtrecebido, Keys.Escape)
                End Sub)
        Assert.Equal("-1|", after)
        Assert.Empty(Rows("SELECT * FROM tvendas"))
        Assert.Equal(2, cx.ListView1.Items.Count)
    End Sub

    <Fact>
    Public Sub CreditTypedAfterACancelledCardDialogStoresOneReceivablePerInstalment()
        Dim cx = OpenSale()
        ' Four credit dialogs show here (after F2, Ctrl, Enter and Enter); the three cancel
        ' handlers are registered before the three-instalment one, and the checks expect only the
        ' last dialog to set the instalments.
        For i = 1 To 3
            OnDialog("parcelas", Sub(d) CType(d, parcelas).Button2.PerformClick())
        Next
        ThreeInstalments()
        ' Cancelled at F2, then after the amount with Ctrl and with Enter: each cancel goes back to the amount.
        Pay(cx, Sub(f)
                    Ui.Key(f.txtrecebido, Keys.F2)
                    For Each k In {Keys.ControlKey, Keys.Enter, Keys.Enter}
                        Ui.Pump(200)
                        f.txtrecebido.Text = "17,75"
                        Ui.Key(f.txtrecebido, k)
                    Next
                    Ui.Key(f.idcaixa, Keys.Enter)
                End Sub)
        ' One sale and three instalment lines, with no rows left from the cancelled tries.
        Assert.Equal({"17,75|3"}, Texts("SELECT valor, parcelas FROM tvendas"))
        Assert.Equal({"Parcela 1 de 3|5,91", "Parcela 2 de 3|5,92", "Parcela 3 de 3|5,92"}, Texts("SELECT parcelas, valor FROM tvendas2 ORDER BY idvenda"))
        Assert.Equal({"5,91", "5,92", "5,92"}, Texts("SELECT valorliquido FROM tcontas ORDER BY cod"))
    End Sub

    <Fact>
    Public Sub DebitStoresOneRowNetOfTheDebitRateAndPrints()
        Dim cx = OpenSale()
        Dim since = Date.Now
        ' The debit dialog is confirmed with its Button1 as soon as it shows.
        OnDialog("parcela1", Sub(d) CType(d, parcela1).Button1.PerformClick())
        Pay(cx, Sub(f)
                    ' F3 in the received box picks debit.
                    Ui.Key(f.txtrecebido, Keys.F3)
                    Ui.Key(f.idcaixa, Keys.Enter)
                End Sub)
        Assert.Equal({"3|17,75|Débito|1"}, Texts("SELECT idvenda, valor, formapagamento, parcelas FROM tvendas"))
        ' One debit line, 3-1; the tcontas check that follows nets 17,75 × 0,985 = 17,48375,
        ' stored as 17,48.
        Assert.Equal({"3-1"}, Texts("SELECT idvendaParcela FROM tvendas2"))
        ' 17,75 less the debit card's 1,5 %.
        Assert.Equal({"Venda em Débito - Elo|17,75|17,48|Elo"}, Texts("SELECT descricao, valorliquido, valorfaturado, bandeira FROM tcontas"))
        Dim receipt = Printed(since)
        Assert.Contains("FORMA DE PAGAMENTO: Débito", receipt)
        Assert.Contains("R$ 17,75", receipt)
    End Sub

    <Fact>
    Public Sub SplitPaymentShowsTheTrialMessageAndStoresNothing()
        Dim cx = OpenSale()
        Pay(cx, Sub(f)
                    ' F5 and then Button1 each give the trial message, hence the count of 2 below.
                    Ui.Key(f.txtrecebido, Keys.F5)
                    f.Button1.PerformClick()
                    Ui.Key(f.txtrecebido, Keys.Escape)
                End Sub)
        Assert.Equal(2, Dialogs.Shown.Where(Function(s) s.StartsWith("Função Desabilitada na Cópia de Testes.")).Count())
        Assert.Empty(Rows("SELECT * FROM tvendas"))
        Assert.Empty(Rows("SELECT * FROM tcontas"))
    End Sub

    <Fact>
    Public Sub EscapeWithNoAmountGoesBackWithTheSaleOpenAndTheNextF4PaysItOnce()
        Dim cx = OpenSale()
        ' Escape with no amount typed goes straight back to the till.
        Pay(cx, Sub(f) Ui.Key(f.txtrecebido, Keys.Escape))
        Assert.False(Forms.fecharVenda2.Visible)
        Assert.Empty(Rows("SELECT * FROM tvendas"))
        Assert.Equal(2, cx.ListView1.Items.Count)
        ' The total stays shown, unlike after a finished sale.
        Assert.True(cx.somado.Visible)
        Dim lines = 0
        Pay(cx, Sub(f)
                    ' The second F4 shows the same two lines, not four, and finishing takes each
                    ' product from stock once.
                    lines = f.ListView1.Items.Count
                    f.txtrecebido.Text = "20"
                    Ui.Key(f.txtrecebido, Keys.ControlKey)
                    Ui.Key(f.idcaixa, Keys.Enter)
                End Sub)
        Assert.Equal(2, lines)
        Assert.Equal({"1|19", "4|9"}, Texts("SELECT quantidadevendida, quantdadeestoque FROM trecebermercadorias ORDER BY idproduto"))
    End Sub

    <Fact>
    Public Sub WithoutAStoreConfigurationThePaymentFormShowsItsFields()
        Dim cx = OpenSale(noConf1:=True)
        Dim covered As New List(Of String)
        Pay(cx, Sub(f)
                    Ui.Pump(200)
                    ' Collects the names of the listed controls for which Ui.Reaches is False: the
                    ' total, the received box, the cash and credit buttons and the title; an empty
                    ' list is the pass.
                    covered.AddRange(From c In New Control() {f.txtvalor, f.txtrecebido, f.Button3, f.Button5, f.Label1} Where Not Ui.Reaches(c) Select c.Name)
                    Ui.Key(f.txtrecebido, Keys.Escape)
                End Sub)
        Assert.Empty(covered)
    End Sub

End Class
