Imports System.Reflection

Public Class AdminTests

    ' Two products (Arroz with 2 units written off), an employee, a supplier and the store settings.
    Private Sub Seed()
        Dim sql = "INSERT INTO trecebermercadorias (produtorecebido, codbarras, precocompra, precovenda, quantidadecomprada, quantidadevendida, quantdadeestoque, baixa, validade, datacompra) VALUES (?,?,?,?,?,?,?,?,?,?)"
        Db.Exec(sql, "Arroz", "111", 10.0, 15.0, 12.0, 2, 8, 2.0, Today.AddDays(90), Today)
        Db.Exec(sql, "Feijão", "222", 4.5, 7.25, 20.0, 0, 20, 0.0, Today.AddDays(90), Today)
        Db.Exec("INSERT INTO tfuncionarios (nome, cargo, admissao, ""salário"") VALUES (?,?,?,?)", "Ana Souza", "Caixa", Today, 1500.0)
        Db.Exec("INSERT INTO tfornecedores (empresa, responsavel) VALUES (?,?)", "Distribuidora Sul", "João")
        Dim logo As New IO.MemoryStream
        Call New Drawing.Bitmap(4, 4).Save(logo, Drawing.Imaging.ImageFormat.Png)
        Db.Exec("INSERT INTO conf1 (Estabelecimento, Endereco, Cidade, CNPJ, NdoCaixa, Imagem) VALUES (?,?,?,?,?,?)", "Mercado Bom", "Rua A, 10", "Curitiba", "12345678000199", "1", logo.ToArray())
    End Sub

    <Fact>
    Public Sub AdminAreaShowsTheDatabaseAndTheStockTotals()
        App.Start()
        Seed()
        Dim login = App.Login("adm", "adm")
        Dim adm = Forms.frmAdm
        Assert.Equal("Usuário: Adm", adm.lblLogin.Text)

        Assert.Equal("adm", adm.LoginTextBox.Text)
        adm.ToolStripButton12.PerformClick()
        Assert.Equal("pdv", adm.LoginTextBox.Text)
        Assert.Equal("Operador", adm.PerfilTextBox.Text)

        adm.TabControl1.SelectedTab = adm.TabPage2
        Ui.Pump(50)
        Assert.Equal("Ana Souza", adm.TfuncionariosDataGridView.Rows(0).Cells(1).Value)
        adm.TabControl1.SelectedTab = adm.TabPage5
        Ui.Pump(50)
        Assert.Equal("Distribuidora Sul", adm.TfornecedoresDataGridView.Rows(0).Cells(0).Value)
        adm.TabControl1.SelectedTab = adm.TabPage9
        Assert.Equal("Mercado Bom", adm.EstabelecimentoTextBox.Text)
        Assert.Equal("Curitiba", adm.CidadeTextBox.Text)

        adm.TabControl1.SelectedTab = adm.TabPage4
        Ui.Pump(200)
        Assert.Equal(2, adm.TrecebermercadoriasDataGridView.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("2", adm.TextBox4.Text)            ' products
        Assert.Equal("28", adm.TextBox3.Text)           ' units: 8 + 20
        Assert.Equal("R$ 170,00", adm.TextBox1.Text)    ' at purchase: 10 x 8 + 4,5 x 20
        Assert.Equal("R$ 265,00", adm.TextBox2.Text)    ' at sale: 15 x 8 + 7,25 x 20
        Assert.Equal("2", adm.TextBox7.Text)            ' units written off
        Assert.Equal("R$ 20,00", adm.TextBox8.Text)     ' their value: 2 x 10

        ' Closing the admin area closes the hidden login form, the application's main form: that ends the program.
        adm.Close()
        Assert.True(login.IsDisposed)
    End Sub

    ' Every control of every tab (and of its groups) lies inside the page as shown after login, and a click in the
    ' middle of a button reaches that button.
    <Fact>
    Public Sub EveryTabShowsItsControlsAndItsButtonsTakeTheClick()
        App.Start()
        App.Login("adm", "adm")
        Dim adm = Forms.frmAdm
        For Each page As TabPage In adm.TabControl1.TabPages
            adm.TabControl1.SelectedTab = page
            Ui.Pump(50)
            For Each c In page.Controls.Cast(Of Control)().Concat(page.Controls.OfType(Of GroupBox)().SelectMany(Function(g) g.Controls.Cast(Of Control)()))
                Dim r = page.RectangleToClient(c.Parent.RectangleToScreen(c.Bounds))
                Assert.True(page.ClientRectangle.Contains(r), page.Text.Trim() & ": " & c.Name & " at " & r.ToString())
                If TypeOf c Is Button Then
                    Dim hit As Control = page, mid = c.PointToScreen(New Drawing.Point(c.Width \ 2, c.Height \ 2))
                    Do While hit.GetChildAtPoint(hit.PointToClient(mid)) IsNot Nothing
                        hit = hit.GetChildAtPoint(hit.PointToClient(mid))
                    Loop
                    Assert.Same(c, hit)
                End If
            Next
        Next
    End Sub

    ' The forms of fixed size, once shown at the size they take for the font, have limits that hold that size: a window
    ' manager keeps a window within them. Logged in at the till, which the till's forms stop and start.
    <Fact>
    Public Sub EveryFixedSizeFormHasLimitsThatHoldTheSizeItIsShownAt()
        App.Start()
        App.Login("pdv", "pdv")
        For Each f As Form In {Forms.DatabaseSistema, Forms.FormConsultaPreco, Forms.cadastro, Forms.conf1, Forms.fcartao, Forms.fcontasPg,
                               Forms.fecharVenda2, Forms.feditar, Forms.fexcluir, Forms.frmFornecEd, Forms.frmFornecEx, Forms.frmFornecedores,
                               Forms.funcCadastro, Forms.funcieditar, Forms.funciexcluir, Forms.porcentForm, Forms.produto}
            f.Show()
            Ui.Pump(50)
            Dim s = f.Size, min = f.MinimumSize, max = f.MaximumSize
            Assert.True(min.Width <= s.Width AndAlso min.Height <= s.Height AndAlso s.Width <= max.Width AndAlso s.Height <= max.Height,
                        f.Name & ": " & s.ToString() & " within " & min.ToString() & " to " & max.ToString())
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub EachButtonOpensItsFormAndClosingItRefreshesTheAdminArea()
        App.Start()
        Seed()
        App.Login("adm", "adm")
        Dim adm = Forms.frmAdm

        ' The user first picks the button's tab; a dialog's click returns once the form is closed.
        Dim onItsTab = Sub(b As Control)
                           Dim p = b.Parent
                           Do Until TypeOf p Is TabPage : p = p.Parent : Loop
                           adm.TabControl1.SelectedTab = p
                       End Sub
        Dim modal = {(adm.teste, "cadastro"), (adm.Button3, "feditar"), (adm.Button2, "fexcluir"),
                     (adm.Button5, "funcCadastro"), (adm.Button1, "funcieditar"), (adm.Button4, "funciexcluir"),
                     (adm.Button9, "frmFornecedores"), (adm.Button7, "frmFornecEd"), (adm.Button8, "frmFornecEx"),
                     (adm.btnestoque, "festoque"), (adm.btnproduto, "produtoEd"), (adm.btnBaixaEstoque, "produto")}
        For Each m In modal
            Dim opened = False, closed = False
            Dialogs.OnForm(m.Item2, Sub(f)
                                        opened = True
                                        If m.Item2 = "produto" Then Db.Exec("INSERT INTO trecebermercadorias (produtorecebido, quantdadeestoque) VALUES ('Sal', 5)")
                                        f.Close()
                                        closed = Not f.Visible
                                        If Not closed Then f.Dispose()
                                    End Sub)
            onItsTab(m.Item1)
            m.Item1.PerformClick()
            Assert.True(opened, m.Item2)
            Assert.True(closed, m.Item2 & " closes")
        Next
        ' The product added while the write-off form was open shows once it closes.
        Assert.Equal("3", adm.TextBox4.Text)
        Assert.Equal("33", adm.TextBox3.Text)

        Dim modeless = {(adm.btnpesquisa, "festoqueNativo"), (adm.Button21, "impressao"), (adm.Button12, "fcontasPg"),
                        (adm.Button10, "relatorioDetalhado"), (adm.Button15, "relatorioDetalhado"),
                        (adm.btnContasR, "fcontasRelatorioReceber2"), (adm.Button14, "fcontasRelatorioReceber2"),
                        (adm.Button16, "relatorioaReceber"), (adm.Button13, "relatorioaReceber"), (adm.Button20, "relatorioaReceber"),
                        (adm.btncartao, "fcartao"), (adm.Button11, "conf1"), (adm.Button18, "formback")}
        For Each m In modeless
            onItsTab(m.Item1)
            m.Item1.PerformClick()
            Ui.Pump(100)
            Dim f = Application.OpenForms(m.Item2)
            Assert.True(f IsNot Nothing AndAlso f.Visible, m.Item2)
            f.Close()
        Next

        ' The image at the top opens the till.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(adm.Panel6, {EventArgs.Empty})
        Ui.Pump(100)
        Assert.True(Forms.FormCaixa.Visible)
        Assert.True(adm.Visible)
    End Sub

End Class
