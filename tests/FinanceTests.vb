' Finance: the admin area's Financeiro tab (logged in as adm) opens bills payable, the bills and receivables reports,
' the sales per operator and the cards; each form opens with Show.
Public Class FinanceTests

    ' Clicks a button of the Financeiro tab (logging in as adm first if the admin area isn't open) and returns the form shown.
    Private Shared Function Open(Of T As Form)(pick As Func(Of frmAdm, Button)) As T
        ' Logs in only while the admin area is hidden, so a second Open in the same run, as in the
        ' reports test, reuses the adm session instead of going through the login screen again.
        If Not Forms.frmAdm.Visible Then App.Login("adm", "adm")
        Dim a = Forms.frmAdm
        ' TabPage3 is made the selected page before the click, so the picked button sits on the
        ' page being shown when it is pressed.
        a.TabControl1.SelectedTab = a.TabPage3
        Ui.Pump(50)
        pick(a).PerformClick()
        Ui.Pump(200)
        ' Single with the Visible filter fails unless exactly one shown form of type T is open
        ' after the click: hidden instances of T are passed over, and two visible ones fail just
        ' as none do.
        Return Application.OpenForms.OfType(Of T)().Single(Function(f) f.Visible)
    End Function

    ' The user goes into a field and types; leaving it hands the value to the row.
    Private Shared Sub Type(c As Control, text As String)
        ' Focusing first makes this the control being edited, so the next Focus elsewhere (the
        ' next Type, a Click, a date picker) is what leaves it and hands its text on.
        c.Focus()
        c.Text = text
    End Sub

    ' A mouse click on a button: it reaches the button only where nothing covers it.
    Private Shared Sub Click(b As Button)
        ' The probe point is the button's location plus half its size: a 40x20 button at (10,10)
        ' is probed at (30,20). If a visible sibling covers that point, GetChildAtPoint returns
        ' the sibling and the assertion fails.
        Assert.Same(b, b.Parent.GetChildAtPoint(b.Location + New System.Drawing.Size(b.Width \ 2, b.Height \ 2), GetChildAtPointSkip.Invisible))
        ' Focus before PerformClick so the field being typed in is left, and its value handed on,
        ' before the button's handler reads the row.
        b.Focus()
        b.PerformClick()
        Ui.Pump(100)
    End Sub

    ''' <summary>
    ''' True when any recorded message contains text as a substring; messages from earlier steps
    ''' still count, so a repeated check can match an older one unless the record is cleared, as the
    ''' cards test does.
    ''' </summary>
    Private Shared Function Said(text As String) As Boolean
        Return Dialogs.Shown.Any(Function(s) s.Contains(text))
    End Function

    ''' <summary>
    ''' Seeds one bill payable with class 'A Pagar' and method 'Dinheiro'; forma1 takes the due year
    ''' as text and forma2 the month number, so a bill due in May of this year stores this year's
    ''' digits and 5.
    ''' </summary>
    Private Shared Sub Bill(situacao As String, descricao As String, valor As Double, vencimento As Date)
        ' CObj gives both branches of If the type Object, since Double and DBNull share no other:
        ' a 'Pago' bill stores its amount as valorfaturado, any other situacao stores DBNull.
        Db.Exec("INSERT INTO tcontas1 (situacao, descricao, classificacao, valorliquido, valorfaturado, formaPagamento, vencimento, forma1, forma2) VALUES (?, ?, 'A Pagar', ?, ?, 'Dinheiro', ?, ?, ?)",
                situacao, descricao, valor, If(situacao = "Pago", CObj(valor), DBNull.Value), vencimento, CStr(vencimento.Year), vencimento.Month)
    End Sub

    Private Shared Function Column(g As DataGridView, name As String) As String()
        ' Takes every row of the grid in display order, so an asserted array fixes the row count
        ' and order as well as the values; CStr of a DBNull cell throws, so only filled columns
        ' can be read this way.
        Return g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    <Fact>
    Public Sub BillsPayableTotalsPayRegisterAndFilters()
        App.Start()
        ' Two bills fall due this month (100 open, 40 paid) and one next month (70 open), so the
        ' month's totals leave the 70 out: 140 in all, 100 open, 40 paid.
        Bill("Aberto", "Aluguel", 100, Today)
        Bill("Pago", "Água", 40, Today)
        Bill("Aberto", "Impostos", 70, Today.AddMonths(1))
        ' Button12 on the Financeiro tab opens the bills payable form.
        Dim f = Open(Of fcontasPg)(Function(a) a.Button12)
        ' The month's totals: all, open, paid.
        Assert.Equal({"R$ 140,00", "R$ 100,00", "R$ 40,00"}, {f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text})

        ' Pay the selected bill; a paid one is refused.
        Dim g = f.Tcontas1DataGridView
        ' The Aluguel row is found by its description rather than its position; making one of its
        ' cells current selects it for the pay button.
        g.CurrentCell = g.Rows(Array.IndexOf(Column(g, "DataGridViewTextBoxColumn3"), "Aluguel")).Cells(1)
        ' ToolStripButton2 pays the bill in the current row.
        f.ToolStripButton2.PerformClick()
        Ui.Pump(100)
        Assert.True(Said("Você Informou o Pagamento da Conta ""Aluguel"""))
        ' Paying sets situacao to 'Pago' and copies the amount into valorfaturado, which Bill left
        ' NULL for an open bill.
        Assert.Equal({"Pago", "100"}, Db.Table("SELECT situacao, valorfaturado FROM tcontas1 WHERE descricao = 'Aluguel'").Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        ' After the payment this month holds 140 in all, nothing open, and 100 + 40 = 140 paid.
        Assert.Equal({"R$ 140,00", "R$ 0,00", "R$ 140,00"}, {f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text})
        g.CurrentCell = g.Rows(Array.IndexOf(Column(g, "DataGridViewTextBoxColumn3"), "Água")).Cells(1)
        f.ToolStripButton2.PerformClick()
        Ui.Pump(100)
        ' Água was seeded as 'Pago', so a second payment is turned away with the not-open message.
        Assert.True(Said("Esta Conta Não Aparece Como Aberta"))

        ' Register a bill due today (after a payment, as well).
        f.BindingNavigatorAddNewItem.PerformClick()
        Ui.Pump(100)
        ' FindStringExact gives -1 for a missing item and -1 only clears the selection, so a
        ' misspelt entry would show up in the row checks further on, not here.
        f.cmbComponentes.SelectedIndex = f.cmbComponentes.FindStringExact("Energia Elétrica")
        f.ComboFormaPagamento.SelectedIndex = f.ComboFormaPagamento.FindStringExact("Cartão (Débito)")
        ' The amount is typed with a decimal comma, matching the stored '150,5' and the shown 'R$
        ' 150,50'.
        Type(f.ValorliquidoTextBox, "150,50")
        ' Typing the amount unticks the due date: saving is refused until it is ticked.
        Click(f.salvar)
        Assert.True(Said("Informe Uma Data Para o Vencimento"))
        ' Still the three seeded rows: the refused save wrote nothing.
        Assert.Equal(3L, Db.Scalar("SELECT COUNT(*) FROM tcontas1"))
        ' The picker takes the focus before its value and tick are set, as a user reaching it
        ' would, which also leaves the save button.
        f.VencimentoDateTimePicker.Focus()
        f.VencimentoDateTimePicker.Value = Today
        ' Ticking Checked is what lifts the refusal seen above.
        f.VencimentoDateTimePicker.Checked = True
        Type(f.ObservacoesTextBox, "conta da loja")
        Click(f.salvar)
        Assert.True(Said("Conta A Pagar Cadastrada com Sucesso"))
        ' Finds the new bill by the chosen expense, which becomes its description.
        Dim t = Db.Table("SELECT situacao, classificacao, valorliquido, formaPagamento, vencimento, observacoes, forma1, forma2 FROM tcontas1 WHERE descricao = 'Energia Elétrica'")
        Assert.Equal(1, t.Rows.Count)
        ' CStr(Today) turns the date to text the same way as the stored value; forma1 and forma2
        ' hold the due year and month as Bill seeds them.
        Assert.Equal({"Aberto", "A Pagar", "150,5", "Cartão (Débito)", CStr(Today), "conta da loja", CStr(Today.Year), CStr(Today.Month)},
                     t.Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        ' 140 + 150,50 = 290,50 in all, 150,50 open, and the 140 paid unchanged.
        Assert.Equal({"R$ 290,50", "R$ 150,50", "R$ 140,00"}, {f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text})

        ' Open bills only; this month's open bills.
        f.ToolStripButton1.PerformClick()
        ' ToolStripButton1 lists the open bills of every month: the new one and next month's
        ' Impostos; OrderBy keeps the check off the grid's order.
        Assert.Equal({"Energia Elétrica", "Impostos"}, Column(g, "DataGridViewTextBoxColumn3").OrderBy(Function(d) d))
        f.ToolStripButton3.PerformClick()
        ' ToolStripButton3 narrows to this month's open bills, which leaves Impostos out.
        Assert.Equal({"Energia Elétrica"}, Column(g, "DataGridViewTextBoxColumn3"))

        ' Button1 closes the form; the count of 4, three seeded plus one saved, shows closing left
        ' the rows as they were.
        Click(f.Button1)
        Assert.False(f.Visible)
        Assert.Equal(4L, Db.Scalar("SELECT COUNT(*) FROM tcontas1"))
    End Sub

    <Fact>
    Public Sub ANewBillStoresTheExpenseAndPaymentMethodShownWhenTheListsKeepThem()
        App.Start()
        Dim f = Open(Of fcontasPg)(Function(a) a.Button12)
        ' Two passes with the same choices; on the second the lists may still show the first
        ' pass's picks, and the final check needs both rows to carry them.
        For i = 1 To 2
            f.BindingNavigatorAddNewItem.PerformClick()
            Ui.Pump(100)
            f.cmbComponentes.SelectedIndex = f.cmbComponentes.FindStringExact("Aluguel")
            ' Choosing the expense moves to the amount box, still empty; the user goes on to the payment method.
            f.ComboFormaPagamento.Select()
            ' Asserts the focus really moved to the payment combo rather than staying in the
            ' amount box.
            Assert.Same(f.ComboFormaPagamento, f.ActiveControl)
            f.ComboFormaPagamento.SelectedIndex = f.ComboFormaPagamento.FindStringExact("Dinheiro")
            Type(f.ValorliquidoTextBox, "900")
            f.VencimentoDateTimePicker.Focus()
            f.VencimentoDateTimePicker.Checked = True
            Click(f.salvar)
        Next
        ' Each row's description and method joined by a space; both rows are expected equal, so
        ' the query needs no ORDER BY.
        Assert.Equal({"Aluguel Dinheiro", "Aluguel Dinheiro"}, Db.Table("SELECT descricao, formaPagamento FROM tcontas1").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & " " & r(1)))
    End Sub

    <Fact>
    Public Sub BillsAndReceivablesReportsListTheRowsOfTheirTables()
        App.Start()
        ' Two bills in different months: the payable report lists both, whatever their due month.
        Bill("Aberto", "Aluguel", 89.9, Today)
        Bill("Pago", "Água", 40, Today.AddMonths(-1))
        ' A receivable from a Visa credit sale: gross 50, net 48,5, forma the year as text and
        ' forma2 3 for March; "Mês" is quoted for its accented name.
        Db.Exec("INSERT INTO tcontas (descricao, classificacao, valorliquido, valorfaturado, forma, forma2, ""Mês"", vencimento, situacao, formaPagamento, bandeira) VALUES ('Venda em Cartão (Crédito) - Visa', 'A Receber', 50, 48.5, ?, ?, 'Março', ?, 'Fechado', 'Cartão (Crédito)', 'Visa')",
                CStr(Today.Year), 3, New Date(Today.Year, 3, 10))
        ' Button10 opens the bills payable report; its rows are read from the grid named DataSet1
        ' inside ReportViewer1.
        Dim pagar = Open(Of relatorioDetalhado)(Function(a) a.Button10)
        Dim g = Ui.Find(Of DataGridView)(pagar.ReportViewer1, "DataSet1")
        Assert.Equal({"Aluguel", "Água"}, Column(g, "descricao"))
        Assert.Equal({"Aberto", "Pago"}, Column(g, "situacao"))
        Assert.Equal({"89,9", "40"}, Column(g, "valorliquido")) ' as stored, not widened from single precision
        ' Button16 opens the receivables report; adm is still logged in, so Open skips the login.
        Dim receber = Open(Of relatorioaReceber)(Function(a) a.Button16)
        g = Ui.Find(Of DataGridView)(receber.ReportViewer1, "DataSet1")
        Assert.Equal({"Venda em Cartão (Crédito) - Visa"}, Column(g, "descricao"))
        ' The report lists the net valorfaturado 48,5, not the gross 50.
        Assert.Equal({"48,5"}, Column(g, "valorfaturado"))
        Assert.Equal({"Março"}, Column(g, "Mês"))
    End Sub

    <Fact>
    Public Sub SalesPerOperatorTotalsOneOperatorsSalesAndMonthlyTotals()
        App.Start()
        Dim y = Today.Year
        Db.Exec("INSERT INTO usuarios (login, senha, perfil) VALUES ('maria', 'm1', 'Operador')")
        ' Six closed sales: pdv 10 in January and 5,50 in March of this year plus 100 last March,
        ' maria 30 and 7 this year, adm 1000.
        For Each v In {New With {.op = "pdv", .d = New Date(y, 1, 10), .v = 10.0}, New With {.op = "pdv", .d = New Date(y, 3, 5), .v = 5.5},
                       New With {.op = "pdv", .d = New Date(y - 1, 3, 5), .v = 100.0}, New With {.op = "maria", .d = New Date(y, 2, 20), .v = 30.0},
                       New With {.op = "maria", .d = New Date(y, 3, 15), .v = 7.0}, New With {.op = "adm", .d = New Date(y, 2, 1), .v = 1000.0}}
            Db.Exec("INSERT INTO tvendas2 (data, valor, status, ncaixa, operador, formapagamento, parcelas) VALUES (?, ?, 'Fechado', 1, ?, 'Dinheiro', '1')", v.d, v.v, v.op)
        Next
        ' btnContasR opens the sales per operator form.
        Dim f = Open(Of fcontasRelatorioReceber2)(Function(a) a.btnContasR)
        ' Each operator's total of all sales (administrators aren't listed).
        Dim g = f.DataGridView1
        Assert.Equal({"pdv", "maria"}, Column(g, "Operadores"))
        ' pdv 10 + 5,50 + 100 = 115,50 and maria 30 + 7 = 37, so last year's sale is counted here.
        Assert.Equal({"R$ 115,50", "R$ 37,00"}, Column(g, "Histórico de Vendas"))

        ' One operator's sales.
        f.cmbComponentes.SelectedIndex = f.cmbComponentes.FindStringExact("maria")
        ' Picking an operator in the combo copies its login into the toolbar box.
        Assert.Equal("maria", f.OperadorToolStripTextBox.Text)
        f.ToolStripButton2.PerformClick()
        ' ToolStripButton2 lists that operator's sales; the amounts come back as '30' and '7', the
        ' stored doubles as text.
        Assert.Equal({"30", "7"}, Column(f.Tvendas2DataGridView, "DataGridViewTextBoxColumn32"))

        ' The operator's twelve monthly totals of this year, January to December.
        f.cmbComponentes.SelectedIndex = f.cmbComponentes.FindStringExact("pdv")
        f.ToolStripButton3.PerformClick()
        ' The boxes are listed in month order, January first; their names don't follow that order.
        Dim months = {f.TextBox4, f.TextBox11, f.TextBox3, f.TextBox14, f.TextBox10, f.TextBox5, f.TextBox2, f.TextBox13, f.TextBox12, f.TextBox9, f.TextBox1, f.TextBox8}
        ' pdv: January 10, February nothing, March 5,50 with last year's 100 left out, then nine
        ' zeros.
        Assert.Equal({"R$ 10,00", "R$ 0,00", "R$ 5,50"}.Concat(Enumerable.Repeat("R$ 0,00", 9)), months.Select(Function(t) t.Text))
        Assert.Contains("pdv", f.GroupBox2.Text)

        ' "Mostrar Administradores" lists the administrators' sales too.
        f.checkMostrar.Checked = True
        ' Ticking the box alone refreshes the list, with no button pressed, and adm now comes
        ' first.
        Assert.Equal({"adm", "pdv", "maria"}, Column(g, "Operadores"))
        ' adm's 1000 is shown with a dot for thousands.
        Assert.Equal("R$ 1.000,00", g.Rows(0).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub CardsRegisterEditDeleteAndRefuseAnEmptyBrand()
        App.Start()
        Dim f = Open(Of fcartao)(Function(a) a.btncartao)
        ' Reads a card by brand: its type, the two rates as fractions and the same two as typed in
        ' %.
        Dim card = Function(b As String) Db.Table("SELECT tipo, txjuros, txparcelado, txjurosM, txparceladoM FROM tcartao WHERE bandeira = ?", b)
        ' A brand, type or rate left empty is refused.
        Click(f.Button4)
        Type(f.TipoTextBox, "Crédito")
        Click(f.salvar)
        Assert.True(Said("Informe a Bandeira, o Tipo e as Taxas do Cartão"))
        Type(f.BandeiraTextBox, "Visa")
        ' Clearing the record makes the second Said see only this save's message, not the first
        ' refusal.
        Dialogs.Shown.Clear()
        Click(f.salvar)
        Assert.True(Said("Informe a Bandeira, o Tipo e as Taxas do Cartão"))
        ' Neither refused save wrote a row.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM tcartao"))

        ' Register: the rates typed in % are stored as fractions.
        For Each c In {({"Visa", "Crédito", "2,5", "3,9"}), ({"Maestro", "Débito", "1,2", "0"})}
            Click(f.Button4)
            Type(f.BandeiraTextBox, c(0))
            Type(f.TipoTextBox, c(1))
            Type(f.TxjurosMTextBox, c(2))
            Type(f.TxparceladoMTextBox, c(3))
            Click(f.salvar)
            Assert.True(Said("O Cartão " & c(0) & " Foi Cadastrado no Sistema"))
        Next
        Dim t = card("Visa")
        ' 2,5 % is stored as 0,025 and 3,9 % as 0,039; doubles are rounded to six places before
        ' the text compare so a binary fraction error can't break it, while the % columns come
        ' back as typed.
        Assert.Equal({"Crédito", "0,025", "0,039", "2,5", "3,9"}, t.Rows(0).ItemArray.Select(Function(x) If(TypeOf x Is Double, CStr(Math.Round(x, 6)), CStr(x))).ToArray())
        Assert.Equal(2, f.TcartaoDataGridView.Rows.Count)

        ' Edit: unlock the fields, pick the card in the grid, change it.
        Click(f.Button3)
        Dim g = f.TcartaoDataGridView
        ' Maestro's row is found by brand and made current, so the edit lands on it.
        g.CurrentCell = g.Rows(Array.IndexOf(Column(g, "DataGridViewTextBoxColumn1"), "Maestro")).Cells(0)
        Type(f.TxjurosMTextBox, "1,5")
        Click(f.salvar)
        ' 1,5 % reaches Maestro as 0,015 while Visa keeps 0,025, so only the current row changed.
        Assert.Equal(0.015, Math.Round(CDbl(card("Maestro").Rows(0)("txjuros")), 6))
        Assert.Equal(0.025, Math.Round(CDbl(card("Visa").Rows(0)("txjuros")), 6))

        ' Delete the selected card after Yes; No keeps it.
        g.CurrentCell = g.Rows(Array.IndexOf(Column(g, "DataGridViewTextBoxColumn1"), "Maestro")).Cells(0)
        ' With the reply set to No the delete is abandoned; the Yes reply that follows lets it go
        ' ahead.
        Dialogs.Answer("No")
        Click(f.Button2)
        Assert.True(Said("Você Decidiu Abortar a Exclusão"))
        Dialogs.Answer("Yes")
        Click(f.Button2)
        Assert.True(Said("O Cartão Maestro Foi Excluído"))
        ' Only Visa is left in the table.
        Assert.Equal({"Visa"}, Db.Table("SELECT bandeira FROM tcartao").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        Click(f.Button1)
        ' Button1 closes the cards form.
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub ANewCardTakesTheTypePickedWhenTheCardBeforeHadTheSameType()
        App.Start()
        Dim f = Open(Of fcartao)(Function(a) a.btncartao)
        ' Both brands take Crédito; for Master the combo may still hold Crédito from Visa, and the
        ' count of 2 needs the type stored both times.
        For Each brand In {"Visa", "Master"}
            Click(f.Button4)
            Type(f.BandeiraTextBox, brand)
            f.TipoTextBox.Focus()
            f.TipoTextBox.SelectedIndex = f.TipoTextBox.FindStringExact("Crédito")
            Type(f.TxjurosMTextBox, "2")
            Type(f.TxparceladoMTextBox, "3")
            Click(f.salvar)
        Next
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM tcartao WHERE tipo = 'Crédito'"))
    End Sub

End Class
