' Stock (Gerenciar Estoque tab of the admin area): goods received, search, edit or delete, write-off, stock report.
Public Class StockTests

    ''' <summary>
    ''' The exception that stopped a dialog's steps in Drive is kept here until Click reads it on
    ''' the test side. It is an instance field, and xUnit makes a new instance for each test, so it
    ''' starts as Nothing in every test.
    ''' </summary>
    Private failure As Exception

    ' Logs in as adm and opens the stock tab, once the admin area's trial notice (3 s after it opens) has been answered.
    Private Function StockTab() As frmAdm
        App.Login("adm", "adm")
        ' Pumps messages every 50 ms for up to 8 seconds until a shown box contains "cópia de
        ' Testes". If no such box appears, the loop ends at the deadline and the tab is still
        ' selected.
        Dim t = Date.Now.AddSeconds(8)
        Do Until Dialogs.Shown.Any(Function(s) s.Contains("cópia de Testes")) OrElse Date.Now > t
            Ui.Pump(50)
        Loop
        Dim adm = Forms.frmAdm
        ' TabPage4 holds the stock buttons the tests click: btnestoque, btnpesquisa, btnproduto,
        ' btnBaixaEstoque and Button21.
        adm.TabControl1.SelectedTab = adm.TabPage4
        Return adm
    End Function

    ' Runs the user's steps on a dialog of the program once it is open (from its own message loop, so the
    ' boxes it shows get answered). A dialog the steps could not close fails the test instead of hanging it.
    Private Sub Drive(name As String, steps As Action(Of Form))
        ' BeginInvoke posts the steps to the dialog's own message queue instead of running them
        ' inside the OnForm callback. Drive must be called before the click that opens the named
        ' form.
        Dialogs.OnForm(name, Sub(f) f.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    steps(f)
                    ' Each step list ends by pressing the dialog's close button. A form that is
                    ' still visible means that step failed, and the throw sends it to the Catch
                    ' like any other error.
                    If f.Visible Then Throw New Exception(name & " stayed open")
                Catch ex As Exception
                    failure = ex
                    ' Disposing the form ends the dialog, so the test thread is not left waiting
                    ' on it. The stored failure is then reported by Click.
                    f.Dispose()
                End Try
            End Sub)))
    End Sub

    Private Sub Click(b As Button)
        b.PerformClick()
        ' Lets posted work and any boxes it shows run before the failure is checked.
        Ui.Pump(100)
        ' The dialog's exception, including a failed Assert inside the steps, is caught by Drive
        ' and would otherwise be lost. Here it is rethrown with its full text, so the test fails
        ' with the dialog's own error.
        If failure IsNot Nothing Then Throw New Exception("In the dialog: " & failure.ToString())
    End Sub

    ' Typing into a box: the user goes into it first, which leaves (and validates) the box before.
    Private Sub Type(c As Control, text As String)
        ' Setting Text alone would skip the focus change. Selecting first runs the previous
        ' control's leave and validation, as it would for a user.
        c.Select()
        c.Text = text
    End Sub

    Private Sub Press(b As Button)
        ' Selecting the button takes focus from the box just typed into, so that box is validated
        ' before the click runs.
        b.Select()
        b.PerformClick()
    End Sub

    Private Sub Supplier(empresa As String)
        ' The ? placeholders are bound in order. Only the company varies; responsible, phone and
        ' segment are fixed.
        Db.Exec("INSERT INTO tfornecedores (empresa, responsavel, telefone, segmento) VALUES (?, 'Ana', '(11) 3333-4444', 'Alimentos')", empresa)
    End Sub

    Private Sub Product(nota As String, nome As String, codbarras As String, compra As Double, venda As Double,
                        comprada As Integer, Optional vendida As Integer = 0)
        ' Stock is stored as comprada − vendida and baixa as 0. For example, 20 bought with
        ' vendida:=5 gives 15 in stock. Validity is 30 days ahead, with status '30  Dias' written
        ' with two spaces, like the "12  Dias" the program stores.
        Db.Exec("INSERT INTO trecebermercadorias ([nota fiscal], fornecedor, produtorecebido, validade, precocompra, precovenda, " &
                "quantidadecomprada, datacompra, codbarras, lote, quantidadevendida, quantdadeestoque, status, baixa) " &
                "VALUES (?, 'Distribuidora Sul', ?, ?, ?, ?, ?, ?, ?, 'L1', ?, ?, '30  Dias', 0)",
                nota, nome, Today.AddDays(30), compra, venda, comprada, Today, codbarras, vendida, comprada - vendida)
    End Sub

    Private Function Row(codbarras As String) As DataRow
        Dim t = Db.Table("SELECT * FROM trecebermercadorias WHERE codbarras = ?", codbarras)
        ' Returns Nothing when no row has that barcode, so a test can check a deletion with
        ' Assert.Null.
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0))
    End Function

    Private Function Names(grid As DataGridView) As List(Of String)
        ' Leaves out the grid's blank new-row line and sorts the names, so the assertions do not
        ' depend on the grid's row order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).
            Select(Function(r) CStr(r.Cells("DataGridViewTextBoxColumn5").Value)).OrderBy(Function(s) s).ToList()
    End Function

    <Fact>
    Public Sub ReceivingGoodsSavesStockAndValidityAndRefusesMissingFields()
        App.Start()
        Supplier("Distribuidora Sul")
        Supplier("Atacado Norte")
        Dim adm = StockTab()
        ' These steps run inside festoque, which btnestoque opens further down through Click.
        Drive("festoque", Sub(f)
                              Dim fe = DirectCast(f, festoque)
                              ' Fills each field by moving focus box by box and saves. The
                              ' supplier is set to "Atacado Norte" rather than left at the
                              ' default, so the stored fornecedor shows the combo box was read.
                              Dim receive = Sub(nome As String, nota As String, cod As String, qtd As String, validade As Date)
                                                Type(fe.ProdutorecebidoTextBox, nome)
                                                Type(fe.Nota_fiscalTextBox, nota)
                                                fe.ComboBox1.Select()
                                                fe.ComboBox1.SelectedIndex = fe.ComboBox1.FindStringExact("Atacado Norte")
                                                Type(fe.CodbarrasTextBox, cod)
                                                Type(fe.LoteTextBox, "L7")
                                                Type(fe.QuantidadecompradaTextBox, qtd)
                                                Type(fe.PrecocompraTextBox, "2,50")
                                                Type(fe.PrecovendaTextBox, "3,90")
                                                fe.ValidadeDateTimePicker.Select()
                                                fe.ValidadeDateTimePicker.Value = validade
                                                Press(fe.salvar)
                                            End Sub
                              ' The empty barcode is refused with "Informe o Código de Barras.".
                              ' The other fields stay filled, so typing just the code and saving
                              ' again stores Leite Integral.
                              receive("Leite Integral", "NF-10", "", "24", Today.AddDays(12))
                              Type(fe.CodbarrasTextBox, "789100")
                              Press(fe.salvar)
                              ' An empty quantity is refused the same way, then 6 is typed and
                              ' saved. A validity of today gives the status "Acaba Hoje".
                              receive("Iogurte", "NF-10", "789200", "", Today)
                              Type(fe.QuantidadecompradaTextBox, "6")
                              Press(fe.salvar)
                              ' A validity of yesterday is still saved, with the status "Fora da
                              ' Validade". Button1 then closes the form.
                              receive("Queijo", "NF-11", "789300", "4", Today.AddDays(-1))
                              Press(fe.Button1)
                          End Sub)
        Click(adm.btnestoque)

        Assert.Contains("Informe o Código de Barras.", Dialogs.Shown.First(Function(s) s.Contains("Erro!")))
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains("Informe a Quantidade Comprada."))
        ' Three rows in all: the two refused saves added none.
        Assert.Equal(3, CInt(Db.Scalar("SELECT COUNT(*) FROM trecebermercadorias")))
        Dim leite = Row("789100")
        Assert.Equal("Leite Integral", leite("produtorecebido"))
        Assert.Equal("NF-10", leite("nota fiscal"))
        Assert.Equal("Atacado Norte", leite("fornecedor"))
        Assert.Equal(24, CInt(leite("quantdadeestoque")))
        Assert.Equal(0, CInt(leite("quantidadevendida")))
        Assert.Equal(0, CDbl(leite("baixa")))
        Assert.Equal(2.5, CDbl(leite("precocompra")))
        Assert.Equal(Today.AddDays(12), CDate(leite("validade")).Date)
        Assert.Equal(Today, CDate(leite("datacompra")).Date)
        ' The status counts the days to validity: 12 days ahead is stored as "12  Dias", with two
        ' spaces.
        Assert.Equal("12  Dias", leite("status"))
        Assert.Equal("Acaba Hoje", Row("789200")("status"))
        Assert.Equal("Fora da Validade", Row("789300")("status"))
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains("o Produto Tem 12  Dias de Validade"))
        ' The admin area's stock totals follow: 3 products, 34 units, bought at 2,50 and sold at 3,90 each.
        Assert.Equal("3", adm.TextBox4.Text)
        ' Units: 24 + 6 + 4 = 34. Totals: 34 × 2,50 = 85 and 34 × 3,90 = 132,60, compared in the
        ' current culture's currency format.
        Assert.Equal("34", adm.TextBox3.Text)
        Assert.Equal(85D.ToString("C"), adm.TextBox1.Text)
        Assert.Equal(132.6D.ToString("C"), adm.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub SearchingStockByNameInvoiceAndBarcodeShowsTheMatchingRows()
        App.Start()
        ' Two products share NF-20 and the prefix "Feijão". Name and invoice searches therefore
        ' return several rows, while a barcode search returns one.
        Product("NF-20", "Feijão Preto", "111", 6, 8, 10)
        Product("NF-20", "Feijão Carioca", "222", 5, 7, 10)
        Product("NF-21", "Farinha", "333", 3, 4, 10)
        Dim adm = StockTab()
        adm.btnpesquisa.PerformClick()
        Ui.Pump(100)
        Dim nat = Forms.festoqueNativo
        Dim grid = nat.TrecebermercadoriasDataGridView
        Assert.Equal(3, Names(grid).Count)

        ' The name search matches part of the name: "Feijão" finds both beans and not Farinha.
        nat.ProdutorecebidoToolStripTextBox.Text = "Feijão"
        nat.btnPesquisarProd.PerformClick()
        Assert.Equal({"Feijão Carioca", "Feijão Preto"}, Names(grid))
        Assert.True(nat.editar.Visible)

        nat.Nota_fiscalToolStripTextBox.Text = "NF-21"
        ' Enter in the invoice box runs that search just like the buttons do. Each search replaces
        ' the previous result instead of narrowing it, so Farinha shows up after the Feijão
        ' search.
        Ui.Key(nat.Nota_fiscalToolStripTextBox.TextBox, Keys.Enter)
        Assert.Equal({"Farinha"}, Names(grid))

        nat.CodbarrasToolStripTextBox.Text = "222"
        nat.btnPesquisarCod.PerformClick()
        Assert.Equal({"Feijão Carioca"}, Names(grid))

        ' A search that finds nothing empties the grid and hides the edit button.
        nat.CodbarrasToolStripTextBox.Text = "999"
        Ui.Key(nat.CodbarrasToolStripTextBox.TextBox, Keys.Enter)
        Assert.Empty(Names(grid))
        Assert.False(nat.editar.Visible)

        ' btnlimpar lists every row again and empties the barcode box.
        nat.btnlimpar.PerformClick()
        Assert.Equal(3, Names(grid).Count)
        Assert.Equal("", nat.CodbarrasToolStripTextBox.Text)
    End Sub

    <Fact>
    Public Sub EditingAProductFromTheSearchOrTheAdminAreaStoresTheChangeAndDeletingRemovesTheRow()
        App.Start()
        Supplier("Distribuidora Sul")
        ' Café has 5 of its 20 sold, so its stock is 15. The later price edit must leave both
        ' counts as they are.
        Product("NF-30", "Café 500g", "444", 9, 12.5, 20, vendida:=5)
        Product("NF-30", "Chá Mate", "555", 4, 6, 15)
        Product("NF-31", "Açúcar", "666", 3, 4.5, 30)
        Dim adm = StockTab()

        ' From the search: the second product of the invoice is chosen.
        adm.btnpesquisa.PerformClick()
        Ui.Pump(100)
        Dim nat = Forms.festoqueNativo
        nat.Nota_fiscalToolStripTextBox.Text = "NF-30"
        nat.btnpnota.PerformClick()
        Dim grid = nat.TrecebermercadoriasDataGridView
        ' Column 4 of the search grid holds the barcode. The current cell chooses the row that
        ' editar opens, here the second NF-30 product rather than the first.
        Dim cha = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(4).Value) = "555")
        grid.CurrentCell = cha.Cells(0)
        ' Set inside the dialog, to show that the edit form was loaded with the chosen row.
        Dim editing As String = Nothing
        Drive("produtoEd", Sub(f)
                               Dim ed = DirectCast(f, produtoEd)
                               editing = ed.ProdutorecebidoTextBox.Text
                               Type(ed.ProdutorecebidoTextBox, "Chá Mate Limão")
                               ' With none sold, a bought quantity of 18 becomes a stock of 18.
                               Type(ed.QuantidadecompradaTextBox, "18")
                               Press(ed.salvar)
                               Press(ed.Button1)
                           End Sub)
        Click(nat.editar)
        Assert.Equal("Chá Mate", editing)
        Dim chaRow = Row("555")
        Assert.Equal("Chá Mate Limão", chaRow("produtorecebido"))
        Assert.Equal(18, CInt(chaRow("quantdadeestoque")))
        ' The supplier is not among the edited fields and keeps its stored value.
        Assert.Equal("Distribuidora Sul", chaRow("fornecedor"))
        Assert.Equal("Café 500g", Row("444")("produtorecebido"))
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains("O Produto Editado Agora Está Ativo"))
        ' Button1 closes the search form before the admin area's own edit button is used.
        nat.Button1.PerformClick()

        ' From "Alterar / Excluir Produto": every product is listed; a new price is stored, then Açúcar is deleted.
        Drive("produtoEd", Sub(f)
                               Dim ed = DirectCast(f, produtoEd)
                               Dim g = ed.TrecebermercadoriasDataGridView
                               ' In this form's grid the barcode is in
                               ' DataGridViewTextBoxColumn10. Choosing a cell loads that row into
                               ' the boxes before the new price is typed.
                               g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("DataGridViewTextBoxColumn10").Value) = "444").Cells(1)
                               Type(ed.PrecovendaTextBox, "13,90")
                               Press(ed.salvar)
                               g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("DataGridViewTextBoxColumn10").Value) = "666").Cells(1)
                               ' Button2 deletes the selected row, Açúcar.
                               Press(ed.Button2)
                               Press(ed.Button1)
                           End Sub)
        Click(adm.btnproduto)
        Dim cafe = Row("444")
        Assert.Equal(13.9, CDbl(cafe("precovenda")), 4) ' the test's SQLite reader gives REAL columns as Single
        ' Stock stays at 20 − 5 = 15 after a change of price only.
        Assert.Equal(15, CInt(cafe("quantdadeestoque")))
        Assert.Equal(5, CInt(cafe("quantidadevendida")))
        Assert.Null(Row("666"))
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains("O Produto Foi Apagado no Sistema."))
        ' TextBox4 counts products: 3 minus the deleted one leaves 2.
        Assert.Equal("2", adm.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub EditingAProductAfterAWriteOffKeepsTheWrittenOffUnitsOutOfTheStock()
        App.Start()
        Product("NF-60", "Óleo de Soja", "161", 5, 8, 25)
        ' Sets the row to its state after 3 of 25 units were written off: 22 in stock and baixa 3.
        Db.Exec("UPDATE trecebermercadorias SET quantdadeestoque = 22, baixa = 3 WHERE codbarras = '161'") ' 3 written off
        Dim adm = StockTab()
        Drive("produtoEd", Sub(f)
                               Dim ed = DirectCast(f, produtoEd)
                               Type(ed.PrecovendaTextBox, "8,50")
                               Press(ed.salvar)
                               Press(ed.Button1)
                           End Sub)
        Click(adm.btnproduto)
        ' Saving only a new price keeps stock at 25 − 0 sold − 3 written off = 22, not back at 25.
        Assert.Equal(22, CInt(Row("161")("quantdadeestoque")))
    End Sub

    <Fact>
    Public Sub EditingAProductWithAnEmptyBoughtQuantityIsRefusedAndTheFormCloses()
        App.Start()
        Product("NF-61", "Arroz 5kg", "171", 15, 22, 10)
        Dim adm = StockTab()
        Drive("produtoEd", Sub(f)
                               Dim ed = DirectCast(f, produtoEd)
                               Type(ed.QuantidadecompradaTextBox, "")
                               ' Focus is moved to salvar and checked, so the emptied box has been
                               ' left and validated before the save, as when a user tabs out.
                               ed.salvar.Select()
                               Assert.Same(ed.salvar, ed.ActiveControl)
                               Press(ed.salvar)
                               Press(ed.Button1)
                           End Sub)
        Click(adm.btnproduto)
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains("por Faltar Dados Digitados"))
        ' The refused save leaves the stored bought quantity at 10.
        Assert.Equal(10, CInt(Row("171")("quantidadecomprada")))
    End Sub

    <Fact>
    Public Sub WritingOffStockLowersItAndCountsTheWriteOffAndRefusesMoreThanTheStock()
        App.Start()
        Product("NF-40", "Sabão em Pó", "777", 2.5, 4, 10)
        Product("NF-40", "Sabão em Barra", "888", 1.2, 2, 12)
        Dim adm = StockTab()
        Drive("produto", Sub(f)
                             Dim p = DirectCast(f, produto)
                             Dim pick = Sub()
                                            p.ProdutorecebidoToolStripTextBox.Text = "Sabão"
                                            p.FillByProdToolStripButton.PerformClick()
                                            Dim g = p.TrecebermercadoriasDataGridView
                                            ' Column 3 holds the product name. The current cell
                                            ' picks Sabão em Pó out of the two "Sabão" rows.
                                            g.CurrentCell = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(3).Value) = "Sabão em Pó").Cells(3)
                                        End Sub
                             pick()
                             ' 11 is more than the 10 in stock, so it is refused with "no Máximo
                             ' 10 peças".
                             Type(p.QuantBaixa, "11")
                             Press(p.confirmarexclusao)
                             Type(p.QuantBaixa, "3")
                             ' Answering No to the confirmation cancels the write-off. Answering
                             ' Yes next confirms it: 10 − 3 = 7 left.
                             Dialogs.Answer("No")
                             Press(p.confirmarexclusao)
                             Dialogs.Answer("Yes")
                             Press(p.confirmarexclusao)
                             ' The row is picked again before the second write-off. Writing off 4
                             ' more leaves 3, and baixa adds up to 7.
                             pick()
                             Type(p.QuantBaixa, "4")
                             Dialogs.Answer("Yes")
                             Press(p.confirmarexclusao)
                             Press(p.Button3)
                         End Sub)
        Click(adm.btnBaixaEstoque)

        Assert.Contains(Dialogs.Shown, Function(s) s.Contains("Deve Ser de no Máximo 10 peças."))
        Assert.Contains(Dialogs.Shown, Function(s) s.Contains("Foi CANCELADA"))
        Dim done = Dialogs.Shown.Where(Function(s) s.Contains("CONFIRMADA")).ToList()
        Assert.Equal(2, done.Count)
        Assert.Contains("Quantidade Após a Baixa: 7 No Estoque", done(0))
        ' Three units at the 2,50 purchase price give 7,5.
        Assert.Contains("Valor da Baixa de Estoque: RS 7,5", done(0))
        Assert.Contains("Quantidade Após a Baixa: 3 No Estoque", done(1))
        Dim po = Row("777")
        Assert.Equal(3, CInt(po("quantdadeestoque")))
        Assert.Equal(7, CDbl(po("baixa")))
        ' Sabão em Barra was never picked and keeps all 12 units.
        Assert.Equal(12, CInt(Row("888")("quantdadeestoque")))
        ' TextBox7 totals the units written off (3 + 4 = 7). TextBox8 is 7 × 2,50 = 17,50 in
        ' currency format.
        Assert.Equal("7", adm.TextBox7.Text)
        Assert.Equal(17.5D.ToString("C"), adm.TextBox8.Text)
    End Sub

    ' The write-off form's search box, in its tool strip, takes the click at its middle and shows the typed name,
    ' also after a write-off.
    <Fact>
    Public Sub TheWriteOffSearchBoxTakesTheClickAndTheTypingAlsoAfterAWriteOff()
        App.Start()
        Product("NF-40", "Sabão em Pó", "777", 2.5, 4, 10)
        Dim adm = StockTab()
        Drive("produto", Sub(f)
                             Dim p = DirectCast(f, produto)
                             Dim box = p.ProdutorecebidoToolStripTextBox.TextBox
                             Dim typeName = Sub()
                                                Dim mid = box.PointToScreen(New Drawing.Point(box.Width \ 2, box.Height \ 2))
                                                ' The tool strip's child at the box's centre must be
                                                ' the box itself, so nothing else in the strip takes
                                                ' that click.
                                                Assert.Same(box, p.FillByProdToolStrip.GetChildAtPoint(p.FillByProdToolStrip.PointToClient(mid)))
                                                Type(box, "Sabão em Pó")
                                                ' The typed name, measured in the box's font, must
                                                ' fit inside the client area. The box width is given
                                                ' as the failure message.
                                                Assert.True(box.ClientSize.Width > TextRenderer.MeasureText(box.Text, box.Font).Width, box.Width.ToString())
                                            End Sub
                             typeName()
                             p.FillByProdToolStripButton.PerformClick()
                             Type(p.QuantBaixa, "1")
                             Dialogs.Answer("Yes")
                             Press(p.confirmarexclusao)
                             ' Repeated after a confirmed write-off, and both checks must still
                             ' pass.
                             typeName()
                             Press(p.Button3)
                         End Sub)
        Click(adm.btnBaixaEstoque)
        ' One unit written off: 10 − 1 = 9.
        Assert.Equal(9, CInt(Row("777")("quantdadeestoque")))
    End Sub

    <Fact>
    Public Sub TheStockReportListsTheStockRows()
        App.Start()
        Product("NF-50", "Macarrão", "121", 2, 3.5, 40)
        Product("NF-50", "Molho de Tomate", "131", 1.5, 2.8, 25)
        Dim adm = StockTab()
        adm.Button21.PerformClick()
        Ui.Pump(200)
        Dim rep = Forms.impressao
        Assert.True(rep.Visible)
        ' The report's rows are read from the DataGridView named "DataSet1" inside ReportViewer1.
        Dim grid = Ui.Find(Of DataGridView)(rep.ReportViewer1, "DataSet1")
        Dim rows = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("produtorecebido").Value) & "=" & CStr(r.Cells("quantdadeestoque").Value)).ToList()
        ' Sorted, so the report's row order does not matter. With nothing sold, each stock equals
        ' the bought quantity.
        Assert.Equal({"Macarrão=40", "Molho de Tomate=25"}, rows.OrderBy(Function(s) s))
    End Sub

End Class
