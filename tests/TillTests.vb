' The till (FormCaixa) jobs, from the operator's login to the sale, as the operator runs them.
Imports System.Drawing

''' <summary>
''' Each test starts over through App.Start, directly or via OpenTill. App.Start disposes every form
''' the last test left and resets Dialogs, so no form, timer or queued answer carries from one test
''' to the next.
''' </summary>
Public Class TillTests

    ''' <summary>
    ''' The three barcodes share their first seven digits. The extra product in SellingByBarcode
    ''' uses those seven digits alone as its barcode.
    ''' </summary>
    Private Const Arroz As String = "7891000100103"
    Private Const Feijao As String = "7891000200200"
    Private Const Cafe As String = "7891000300307"

    ' A fresh install with the store's data and three products, the operator logged in, the trial notice answered.
    Private Function OpenTill() As FormCaixa
        App.Start()
        ' A real PNG, however small, gives conf1.Imagem an image the logo box can load;
        ' OpeningTheTill asserts that the image is there.
        Dim png As New IO.MemoryStream
        Using b As New Bitmap(8, 8)
            b.Save(png, Imaging.ImageFormat.Png)
        End Using
        Db.Exec("INSERT INTO conf1 (Estabelecimento, Endereco, Cidade, CNPJ, NdoCaixa, Imagem) VALUES ('Mercado Bom Preço', 'Rua A, 10', 'Campinas', '12345678000190', '3', ?)", png.ToArray())
        ' Each entry is name, sale price, purchase price and barcode. Every product gets 50 in
        ' stock and status Ativo, and in this order they show as 1, 2 and 3 in the first column of
        ' the sale list.
        For Each p In {({"Arroz 5kg", 25.9, 18.0, Arroz}), ({"Feijão 1kg", 8.5, 5.2, Feijao}), ({"Café 500g", 15.75, 10.0, Cafe})}
            Db.Exec("INSERT INTO trecebermercadorias (""nota fiscal"", produtorecebido, fornecedor, validade, precovenda, precocompra, quantidadecomprada, datacompra, codbarras, lote, quantidadevendida, quantdadeestoque, status, baixa) " &
                    "VALUES ('1001', ?, 'Distribuidora Sul', '2027-12-31', ?, ?, 50, '2026-01-05', ?, 'L1', 0, 50, 'Ativo', 0)", p(0), p(1), p(2), p(3))
        Next
        App.Login("pdv", "pdv")
        ' The notice is a MsgBox that Dialogs answers with OK. Waiting for its text means the
        ' till's timers have started, up to 6 seconds.
        Until(Function() Dialogs.Shown.Any(Function(s) s.Contains("cópia de Testes")), 6000)
        ' My.Forms yields the default instance that the login opened.
        Return Forms.FormCaixa
    End Function

    ' Runs the steps on a dialog of the program once it is shown (after the helper's tick, so its own boxes get answered).
    Private Sub OnDialog(name As String, act As Action(Of Form))
        ' Dialogs runs this inside its timer tick. BeginInvoke moves the action after that tick
        ' returns, so boxes the action opens are answered by later ticks rather than blocking the
        ' one in progress.
        Dialogs.OnForm(name, Sub(f) f.BeginInvoke(New MethodInvoker(Sub() act(f))))
    End Sub

    ' Scans a barcode (into the quantity already set, if any) and presses Enter.
    Private Sub Scan(c As FormCaixa, code As String)
        ' The code box gets focus first, as the user's scanner would find it, before the text and
        ' Enter arrive through OnKeyDown.
        c.codigodoproduto.Focus()
        c.codigodoproduto.Text = code
        Ui.Key(c.codigodoproduto, Keys.Enter)
    End Sub

    ' F11, with the authorization code typed into the cancel dialog.
    Private Sub CancelSale(c As FormCaixa, code As String)
        ' The handler is registered before F11 is pressed because the cancel dialog is modal.
        ' Ui.Key returns only once the dialog has closed.
        OnDialog("FormCancVenda", Sub(f)
                                      Dim d = CType(f, FormCancVenda)
                                      d.TextBox1.Text = code
                                      d.btnconfirmar.PerformClick()
                                  End Sub)
        Ui.Key(c.codigodoproduto, Keys.F11)
    End Sub

    ''' <summary>
    ''' Columns are, in order: product number, barcode, name, unit price, quantity and line total,
    ''' all as displayed text.
    ''' </summary>
    Private Function Line(c As FormCaixa, i As Integer) As String()
        Return c.ListView1.Items(i).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
    End Function

    <Fact>
    Public Sub OpeningTheTillShowsOperatorStoreLogoAndClock()
        Dim c = OpenTill()
        Ui.Pump(1100)
        Assert.Equal("Operador(a) de Caixa: Pdv", c.Label9.Text)
        Assert.Equal("Mercado Bom Preço", c.txtendereco.Text)
        Assert.Equal("CAIXA 3", c.caixam.Text)
        Assert.NotNull(c.ImagemPictureBox1.Image)
        Assert.Matches("^Campinas, .+ de .+ \| \d\d:\d\d:\d\d$", c.cidadetempo.Text)
    End Sub

    <Fact>
    Public Sub SellingByBarcodeAddsTheProductAtItsSalePrice()
        Dim c = OpenTill()
        Scan(c, Arroz)
        ' Arroz alone makes the total 25,90, and the total label becomes visible with the first
        ' item.
        Assert.Equal({"1", Arroz, "Arroz 5kg", "R$ 25,90", "1", "R$ 25,90"}, Line(c, 0))
        Assert.Equal("R$ 25,90", c.somado.Text)
        Assert.True(c.somado.Visible)

        ' F3, the quantity, F3, the barcode, Enter.
        Ui.Key(c.codigodoproduto, Keys.F3)
        Assert.True(c.quantidade.Focused)
        c.quantidade.Text = "3"
        ' The second F3 leaves the quantity field, so the next scan is sold as 3 units.
        Ui.Key(c.quantidade, Keys.F3)
        Scan(c, Feijao)
        ' 3 × 8,50 = 25,50, and 25,90 + 25,50 = 51,40.
        Assert.Equal({"2", Feijao, "Feijão 1kg", "R$ 8,50", "3", "R$ 25,50"}, Line(c, 1))
        Assert.Equal("R$ 51,40", c.somado.Text)

        ' No Enter is pressed here: setting the text alone triggers the lookup, and the not-found
        ' box is shown and answered at once.
        c.codigodoproduto.Text = "5555"
        Assert.Equal("Produto Não Localizado!", Dialogs.Last())
        Assert.Equal(2, c.ListView1.Items.Count)
        Assert.Equal("R$ 51,40", c.somado.Text)

        ' A barcode that is also part of the longer ones before it sells its own product.
        Db.Exec("INSERT INTO trecebermercadorias (""nota fiscal"", produtorecebido, fornecedor, validade, precovenda, precocompra, quantidadecomprada, datacompra, codbarras, lote, quantidadevendida, quantdadeestoque, status, baixa) " &
                "VALUES ('1002', 'Sal 1kg', 'Distribuidora Sul', '2027-12-31', 3.2, 2.0, 50, '2026-01-05', '7891000', 'L1', 0, 50, 'Ativo', 0)")
        Scan(c, "7891000")
        Assert.Equal({"4", "7891000", "Sal 1kg", "R$ 3,20", "1", "R$ 3,20"}, Line(c, 2))
    End Sub

    <Fact>
    Public Sub PriceCheckShowsNameAndPriceAndEnterTwiceAddsTheProduct()
        Dim c = OpenTill()
        Dim shown As String = "", labelFocused As Boolean
        ' The handler reads the name and price as soon as the code is typed. It then presses Enter
        ' twice: the first Enter moves focus to Label3, and the second puts Café into the sale
        ' before Escape closes the dialog.
        OnDialog("FormConsultaPreco", Sub(f)
                                          Dim p = CType(f, FormConsultaPreco)
                                          p.codigodoproduto.Text = Cafe
                                          shown = p.nomedoproduto.Text & " " & p.precounitario.Text
                                          Ui.Key(p.codigodoproduto, Keys.Enter)
                                          labelFocused = p.Label3.Focused
                                          Ui.Key(p.Label3, Keys.Enter)
                                          Ui.Key(p.codigodoproduto, Keys.Escape)
                                      End Sub)
        Ui.Key(c.codigodoproduto, Keys.F7)
        Assert.Equal("Café 500g R$ 15,75", shown)
        Assert.True(labelFocused)
        Assert.Equal({"3", Cafe, "Café 500g", "R$ 15,75", "1", "R$ 15,75"}, Line(c, 0))
        Assert.Equal("R$ 15,75", c.somado.Text)
    End Sub

    <Fact>
    Public Sub StockLookupAndProductGridBringTheChosenProductIntoTheSale()
        Dim c = OpenTill()
        OnDialog("FormConsultaEstoque", Sub(f)
                                            Dim s = CType(f, FormConsultaEstoque)
                                            s.TextBox1.Text = "feij"
                                            Ui.Key(s.TextBox1, Keys.Enter)
                                            ' Enter on the result grid picks the one row that the
                                            ' "feij" search leaves. The code and name are copied
                                            ' back to the till, and focus goes to quantity.
                                            Ui.Key(s.DataGridView1, Keys.Enter)
                                        End Sub)
        Ui.Key(c.codigodoproduto, Keys.F2)
        Assert.Equal(Feijao, c.codigodoproduto.Text)
        Assert.Equal("Feijão 1kg", c.nomedoproduto.Text)
        Assert.True(c.quantidade.Focused)
        Ui.Key(c.quantidade, Keys.Enter)
        Assert.Equal({"2", Feijao, "Feijão 1kg", "R$ 8,50", "1", "R$ 8,50"}, Line(c, 0))

        ' F5: the grid of products; Esc hides it, Enter on a row brings that product in.
        Ui.Key(c.codigodoproduto, Keys.F5)
        Assert.True(c.DataGridView1.Visible)
        Ui.Key(c.DataGridView1, Keys.Escape)
        Assert.False(c.DataGridView1.Visible)
        Ui.Key(c.codigodoproduto, Keys.F5)
        ' A DataGridView cannot make a cell in a hidden column current, so the first visible cell
        ' of row 2 (Café, the third product) is chosen.
        c.DataGridView1.CurrentCell = c.DataGridView1.Rows(2).Cells.Cast(Of DataGridViewCell)().First(Function(x) x.Visible)
        Ui.Key(c.DataGridView1, Keys.Enter)
        Assert.False(c.DataGridView1.Visible)
        Assert.Equal(Cafe, c.codigodoproduto.Text)
        Assert.Equal("Café 500g", c.nomedoproduto.Text)
        c.quantidade.Text = "2"
        Ui.Key(c.quantidade, Keys.Enter)
        ' 2 × 15,75 = 31,50, and with the Feijão line the total is 8,50 + 31,50 = 40,00.
        Assert.Equal({"3", Cafe, "Café 500g", "R$ 15,75", "2", "R$ 31,50"}, Line(c, 1))
        Assert.Equal("R$ 40,00", c.somado.Text)
    End Sub

    <Fact>
    Public Sub CancellingAnItemRemovesItsLineAndLowersTheTotal()
        Dim c = OpenTill()
        Scan(c, Arroz)
        Scan(c, Feijao)
        ' The InputBox that F10 opens takes the product number from the list's first column. "2"
        ' removes Feijão and leaves 25,90.
        Dialogs.Answer("2")
        Ui.Key(c.codigodoproduto, Keys.F10)
        Assert.Equal("Produto Cancelado da Lista de Compras!", Dialogs.Last())
        Assert.Equal(1, c.ListView1.Items.Count)
        Assert.Equal("Arroz 5kg", Line(c, 0)(2))
        Assert.Equal("R$ 25,90", c.somado.Text)

        ' 9 matches no line, so the list stays as it was.
        Dialogs.Answer("9")
        Ui.Key(c.codigodoproduto, Keys.F10)
        Assert.Equal("A Lista de Compras Não Foi Alterada!", Dialogs.Last())
        Assert.Equal(1, c.ListView1.Items.Count)

        ' With the last item cancelled no sale is open, so F12 may close the till.
        Dialogs.Answer("1")
        Ui.Key(c.codigodoproduto, Keys.F10)
        Assert.Equal(0, c.ListView1.Items.Count)
        Assert.False(c.somado.Visible)
    End Sub

    <Fact>
    Public Sub CancellingTheSaleWithAWrongCodeIsRefusedAndTheSaleStays()
        Dim c = OpenTill()
        Scan(c, Arroz)
        ' A code that the dialog refuses leaves the line and the total untouched.
        CancelSale(c, "00.000.000")
        Assert.Contains("A Venda Não Foi Cancelada!", Dialogs.Last())
        Assert.Equal(1, c.ListView1.Items.Count)
        Assert.Equal("R$ 25,90", c.somado.Text)
        Assert.True(c.somado.Visible)
    End Sub

    <Fact>
    Public Sub AfterASaleCancelledWithItsAuthorizationTheTillCanBeSetFree()
        Dim c = OpenTill()
        Scan(c, Arroz)
        ' 12.345.678 has the same digits as the start of the CNPJ that OpenTill stores.
        CancelSale(c, "12.345.678")
        Assert.StartsWith("Venda Cancelada no Sistema!", Dialogs.Last())
        ' L is accepted here because the cancelled sale left no open sale.
        Ui.Key(c.codigodoproduto, Keys.L)
        Assert.True(Forms.formLivre.Visible)
        Assert.False(c.Enabled)
    End Sub

    <Fact>
    Public Sub CancellingARecordedSaleFromTheLoginScreenRemovesItsRows()
        ' No till is opened: the cancel dialog comes from the login screen, so only App.Start is
        ' needed.
        App.Start()
        ' Sales 7 and 8 each get a row in tvendas, two parcel rows in tvendas2 and a row in
        ' tcontas. All are tied by idcancela, so the test can show that only sale 7's rows go.
        For Each n In {"7", "8"}
            Db.Exec("INSERT INTO tvendas (data, valor, status, ncaixa, operador, formapagamento, parcelas, previsaorecebimento, idcancela) VALUES ('2026-03-02', 30, 'Fechado', 3, 'pdv', 'Cartão', 2, '2026-03-02', ?)", n)
            Db.Exec("INSERT INTO tvendas2 (data, valor, status, parcelas, idvendaParcela, idcancela) VALUES ('2026-03-02', 15, 'Fechado', 'Parcela 1 de 2', ?, ?), ('2026-03-02', 15, 'Fechado', 'Parcela 2 de 2', ?, ?)", n & "-1", n, n & "-2", n)
            Db.Exec("INSERT INTO tcontas (descricao, classificacao, valorliquido, situacao, idcancela) VALUES ('Venda em Cartão', 'A Receber', 30, 'Fechado', ?)", n)
        Next
        Dim login = Forms.frmLogin
        login.Show()
        Ui.Pump(50)
        OnDialog("FormCancVenda2", Sub(f)
                                       Dim d = CType(f, FormCancVenda2)
                                       d.TextBox1.Text = "7"
                                       ' The answer is queued inside the dialog's action so that
                                       ' it is waiting for the confirmation box that btnconfirmar
                                       ' raises, and not for any box before it.
                                       Dialogs.Answer("Yes")
                                       d.btnconfirmar.PerformClick()
                                       d.btnvoltar.PerformClick()
                                   End Sub)
        ' Shift+F1 on the login field opens the recorded-sale cancel dialog.
        Ui.Key(login.txtLogin, Keys.F1 Or Keys.Shift)
        Assert.Contains("Deseja Realmente Cancelar a Venda Nº 7?", Dialogs.Shown)
        Assert.Equal("Venda Cancelada no Sistema!", Dialogs.Last())
        For Each t In {"tvendas", "tvendas2", "tcontas"}
            ' Scalar returns SQLite's COUNT as a Long, hence 0L. The sale 8 counts show that the
            ' deletion stays within the one id.
            Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM " & t & " WHERE idcancela = '7'"))
            Assert.NotEqual(0L, Db.Scalar("SELECT COUNT(*) FROM " & t & " WHERE idcancela = '8'"))
        Next
    End Sub

    <Fact>
    Public Sub NewSaleWarningAndClearScreen()
        Dim c = OpenTill()
        Scan(c, Arroz)
        ' F1 with a line in the list does not start a sale. The box it shows names the current
        ' total.
        Ui.Key(c.codigodoproduto, Keys.F1)
        Assert.Contains("Uma Venda Aberta!", Dialogs.Last())
        Assert.EndsWith("O Valor da Venda Atual é de: R$ 25,90", Dialogs.Last())

        ' Typing the code fills the name without Enter. F9 then clears the entry fields but keeps
        ' the line already sold.
        c.codigodoproduto.Text = Feijao
        Assert.Equal("Feijão 1kg", c.nomedoproduto.Text)
        Ui.Key(c.codigodoproduto, Keys.F9)
        Assert.Equal("", c.nomedoproduto.Text)
        Assert.Equal("", c.codigodoproduto.Text)
        Assert.Equal("", c.precounitario.Text)
        Assert.Equal(1, c.ListView1.Items.Count)
    End Sub

    <Fact>
    Public Sub PreparationAndTillFreeScreensLockTheTillAndGiveItBack()
        Dim c = OpenTill()
        Ui.Key(c.codigodoproduto, Keys.F8)
        Assert.True(Forms.formPrepacao.Visible)
        Assert.False(c.Enabled)
        Forms.formPrepacao.btnvoltar.PerformClick()
        Assert.True(c.Enabled)

        Ui.Key(c.codigodoproduto, Keys.L)
        Dim livre = Forms.formLivre
        Assert.True(livre.Visible)
        Assert.False(c.Enabled)
        Ui.Key(livre, Keys.Escape)
        ' Escape disposes the free screen instead of hiding it, and the till is enabled again.
        Assert.True(livre.IsDisposed)
        Assert.True(c.Enabled)

        ' With a sale open the till cannot be declared free (said once).
        Scan(c, Arroz)
        ' The count is taken before L so that the assertion can check that exactly one box was
        ' shown.
        Dim before = Dialogs.Shown.Count
        Ui.Key(c.codigodoproduto, Keys.L)
        Assert.Equal(before + 1, Dialogs.Shown.Count)
        Assert.Contains("O Caixa Não Pode Ser Declarado Como Livre!", Dialogs.Last())
        Assert.True(c.Enabled)
    End Sub

    <Fact>
    Public Sub ClosingTheTillReturnsToTheLoginScreen()
        Dim c = OpenTill()
        ' btnlogin on the close dialog disposes the till and brings back the login screen with the
        ' password cleared.
        OnDialog("formFecharSistema", Sub(f) CType(f, formFecharSistema).btnlogin.PerformClick())
        Ui.Key(c.codigodoproduto, Keys.F12)
        Ui.Pump(100)
        Assert.True(c.IsDisposed)
        Assert.True(Forms.frmLogin.Visible)
        Assert.Equal("", Forms.frmLogin.txtSenha.Text)

        ' The next operator logs in to a new till; with a sale open it cannot be closed.
        App.Login("pdv", "pdv")
        ' The disposed default instance is replaced: My.Forms creates a new FormCaixa when it is
        ' read after disposal.
        c = Forms.FormCaixa
        Assert.True(c.Visible)
        Scan(c, Arroz)
        Ui.Key(c.codigodoproduto, Keys.F12)
        Assert.Contains("Existe Uma Venda Aberta no Sistema!", Dialogs.Last())
        Assert.False(c.IsDisposed)
    End Sub

    <Fact>
    Public Sub DiscountByValueOrRateLowersTheTotalAndOpensPayment()
        Dim c = OpenTill()
        Scan(c, Arroz)
        Scan(c, Feijao)
        Dim atPayment As New List(Of String)
        ' The two passes apply both discounts to the same sale, so the second works on the first's
        ' result. 25,90 + 8,50 = 34,40, minus 4,40 is 30,00; then 10% of 30,00 is 3,00, giving
        ' 27,00.
        For Each way In {"valor", "taxa"}
            Dim w = way
            OnDialog("porcentForm", Sub(f)
                                        Dim p = CType(f, porcentForm)
                                        ' The answer is queued as the discount dialog opens, so
                                        ' that its own InputBox for the amount or rate receives
                                        ' it.
                                        Dialogs.Answer(If(w = "valor", "4,40", "10"))
                                        If w = "valor" Then p.btnvalor.PerformClick() Else p.btntaxa.PerformClick()
                                    End Sub)
            OnDialog("fecharVenda2", Sub(f)
                                         ' The payment form is closed unpaid. It is only the
                                         ' moment at which the total is read.
                                         atPayment.Add(c.somado.Text)
                                         f.Close()
                                     End Sub)
            Ui.Key(c.codigodoproduto, Keys.F6)
            Ui.Pump(100)
        Next
        Assert.Equal({"R$ 30,00", "R$ 27,00"}, atPayment)
        Assert.Equal("R$ 3,00", c.desconto.Text)
        Assert.Contains("Desconto Aplicado: R$ 4,40", Dialogs.Shown.First(Function(s) s.StartsWith("Desconto Aplicado")))
    End Sub

    <Fact>
    Public Sub TrialNoticeNagScreenAndSessionEndStayInForce()
        Dim c = OpenTill()
        ' The notice comes on the third second of the 900-second session.
        Assert.Contains(Dialogs.Shown, Function(s) s.StartsWith("Este Sistema é uma cópia de Testes."))
        ' The session started at 900, and the notice came about 3 seconds in, so 895 to 897 is
        ' left.
        Assert.InRange(CInt(c.Label_22.Text), 895, 897)
        Assert.InRange(CInt(c.Label_11.Text), 50, 185)

        ' When its countdown runs out, the nag screen locks the till.
        c.Label_11.Text = "0"
        Until(Function() Forms.Fteste2.Visible, 3000)
        Assert.True(Forms.Fteste2.Visible)
        Assert.False(c.Enabled)
        ' Its first step takes the till off the taskbar; the session countdown goes on.
        Until(Function() Forms.Fteste2.Label_3.Text = "29", 3000)
        Ui.Pump(100)
        Assert.InRange(CInt(c.Label_22.Text), 885, 896)

        ' A minute before the end, the warning and the last countdown.
        c.Label_22.Text = "61"
        Until(Function() c.Timer_3.Enabled, 3000)
        Assert.Contains(Dialogs.Shown, Function(s) s.StartsWith("Caso exista venda aberta, você tem 60 segundos"))
        Assert.True(c.Label_23.Visible)
        Assert.True(c.Timer_3.Enabled)
        ' These forms are disposed here so that their timers stop running.
        Forms.Fteste2.Dispose()
        c.Dispose()
    End Sub

    <Fact>
    Public Sub AfterTheNagScreenTheTillSellsAndPaysAgain()
        Dim c = OpenTill()
        Scan(c, Arroz)
        ' The nag screen comes now (its countdown run out) and runs its full cycle.
        c.Label_11.Text = "0"
        Until(Function() Forms.Fteste2.Visible, 3000)
        Dim nag = Forms.Fteste2
        ' The nag screen runs its whole cycle, up to 40 seconds, before it is disposed and gives
        ' the till back.
        Until(Function() nag.IsDisposed, 40000)
        Assert.True(c.Enabled)
        ' A click in the code box reaches the box itself on screen, so nothing left over covers
        ' the till.
        Assert.True(Ui.Reaches(c.codigodoproduto))
        Scan(c, Feijao)
        ' 25,90 + 8,50 = 34,40.
        Assert.Equal("R$ 34,40", c.somado.Text)
        OnDialog("fecharVenda2", Sub(f)
                                     Dim p = CType(f, fecharVenda2)
                                     p.txtrecebido.Text = "50"
                                     Ui.Key(p.txtrecebido, Keys.ControlKey)
                                     Ui.Key(p.idcaixa, Keys.Enter)
                                 End Sub)
        ' F4 opens payment, and the handler enters 50 as the amount received and confirms. Exactly
        ' one recorded sale of 34,40 must result.
        Ui.Key(c.codigodoproduto, Keys.F4)
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM tvendas WHERE valor = 34.4"))
    End Sub

End Class
