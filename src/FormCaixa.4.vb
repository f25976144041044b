' Runs the checkout screen of a point-of-sale till. Products found by barcode become rows in
' ListView1, and the rows are summed into Label8, TextBox1, somado and valortotal. The somado
' label doubles as the open-sale flag: while it is visible, closing the till with Button10 or F12
' is refused, and its text decides whether F4 goes on to the payment form fecharVenda2.
' ListBox1_KeyDown maps keys to the other forms and actions, and DataGridView1 lets the operator
' pick a product instead of typing a code. Each OleDb query takes a connection from GetConnection
' and closes it in Finally.
Imports System.Data.OleDb
Partial Public Class FormCaixa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums the subtotals of all sale rows and publishes the result to every total display.
    ''' ListView1 rows hold id, code, name, unit price, quantity and subtotal in columns 0 to 5, as
    ''' carregaProduto builds them.
    ''' </summary>
    Public Sub recalcular()

        ''Recalcular o Total Apurado!
        Dim total As Decimal
        total = 0
        For Each item As ListViewItem In ListView1.Items
            ' Column 5 (the subtotal) is added only when column 4 (the quantity) is numeric;
            ' otherwise the row counts as 0. For example, two rows with subtotals 10,00 and 5,50
            ' give 15,50.
            total = total + IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
        Next
        ''Abaixo, faça o Total de Soma.
        Dim st As String = total.ToString("C")
        ' Label8 keeps the raw Decimal text, while TextBox1, somado and valortotal all carry the
        ' currency-formatted string that later code compares with "R$ 0,00".
        Label8.Text = total
        TextBox1.Text = st
        somado.Text = TextBox1.Text
        valortotal.Text = somado.Text
        ' Making somado visible marks a sale as open for the F12, Button10 and F4 checks.
        somado.Visible = True
        ListBox1.Select()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' A hidden somado means no sale is open, so only then can the till-closing dialog be
        ' shown.
        If somado.Visible = False Then
            formFecharSistema.ShowDialog()
        Else
            codigodoproduto.Select()
            MsgBox("Existe Uma Venda Aberta no Sistema!" & vbLf & "Para Encerrar o Caixa, Conclua ou Cancela a Venda.", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
        End If

    End Sub

    Private Sub desconto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles desconto.TextChanged

        ' Any change to the discount text sends the focus back to the product-code box.
        ListBox1novo()


    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refreshes the header line with the city, the long date in the current culture and the
        ' time on each tick.
        Dim mydate As String = Date.Now.ToLongDateString()
        cidadetempo.Text = CidadeTextBox.Text & ", " & mydate & " | " & TimeString
    End Sub

    ''' <summary>
    ''' Loads the product chosen in the grid into the sale fields. It copies the values from the
    ''' Produtorecebido, Codbarras, Precovenda and Idproduto boxes, then hides the grid.
    ''' </summary>
    Private Sub DataGridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        DataGridView1.Focus()
        DataGridView1.Visible = False
        nomedoproduto.Text = ProdutorecebidoTextBox.Text
        codigodoproduto.Text = CodbarrasTextBox.Text
        precounitario.Text = PrecovendaTextBox.Text
        idprod.Text = IdprodutoTextBox.Text

        ' The quantity is blanked and focused so that the next thing typed is the quantity of the
        ' chosen product.
        quantidade.Text = ""
        quantidade.Focus()

    End Sub

    Public Sub somados()

        somado.Text = somado.Text

    End Sub

    ''' <summary>
    ''' Central keyboard dispatcher for the till, with one If block per key. Every block is tested
    ''' on each key press, so a key triggers only the block whose KeyCode matches.
    ''' </summary>
    Public Sub ListBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox1.KeyDown


        If e.KeyCode = Keys.F1 Then
            ' Shows only an informational message; the total is still recomputed below.
            If valortotal.Text = "R$ 0,00" Then
                MsgBox("Nada Foi Alterado, Pois o Sistema Já Gerou Uma Venda Anteriormente. Basta Adicionar Itens.", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                ListBox1.Focus()
            End If

            'Atualizando o Preço da Venda ao Pressionar ENTER. F1!

            Dim total As Decimal
            total = 0
            For Each item As ListViewItem In ListView1.Items
                ' Same summation as recalcular, repeated inline, so F1 refreshes every total
                ' display before checking whether a sale is open.
                total = total + IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
            Next

            Dim st As String = total.ToString("C")
            Label8.Text = total
            TextBox1.Text = st
            somado.Text = TextBox1.Text
            valortotal.Text = somado.Text
            ''Verificando se o Valor do Somado é 0. Se for, não registra venda!
            If somado.Text = "R$ 0,00" Then
                ListBox1.Focus()
                ListBox1.Select()
            Else
                MsgBox("Exixte Uma Venda Aberta! Cancele ou Conclua a Venda Atual." & vbLf & "O Valor da Venda Atual é de: " & somado.Text, MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                ListBox1.Focus()
                ListBox1.Select()
            End If
        End If

        ''Close(Sai do Sistema, e Fecha o Caixa com opção de sair do sistema ou logar-se posteriormente)
        If e.KeyCode = Keys.F12 Then
            If somado.Visible = False Then
                formFecharSistema.ShowDialog()
            Else
                MsgBox("Existe Uma Venda Aberta no Sistema!" & vbLf & "Para Encerrar o Caixa, Conclua ou Cancela a Venda.", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                codigodoproduto.Select()
            End If
        End If

        ''Pegando Porcentagem Manual F6
        If e.KeyCode = Keys.F6 Then
            ' The amount test is a string comparison against "R$ 0,01", not a numeric one. The tax
            ' and discount boxes are enabled and reset to 0 before porcentForm opens.
            If valortotal.Text >= "R$ 0,01" Then
                taxa.Enabled = True
                desconto.Enabled = True
                taxa.Text = 0
                desconto.Text = 0
                porcentForm.ShowDialog()
            Else
                ListBox1.Focus()
                ListBox1.Select()
            End If
        End If

        ''Pegando o CAIXA LIVRE com a letra "L".
        If e.KeyCode = Keys.L Then
            ' Clears the code box before trying to declare the till free, so flivre starts from an
            ' empty code.
            codigodoproduto.Text = ""
            flivre()
        End If

        ''Fazendo a Verificação do F7!
        If e.KeyCode = Keys.F7 Then
            FormConsultaPreco.ShowDialog()
        End If

        ''RESETAR Venda, F9.
        If e.KeyCode = Keys.F9 Then
            ' F9 blanks the entry and total fields and returns the focus to the code box. It does
            ' not remove rows from ListView1 and does not change somado.
            nomedoproduto.Text = ""
            precounitario.Text = ""
            subtotal.Text = ""
            valortotal.Text = ""
            codigodoproduto.Text = ""
            quantidade.Text = ""
            taxa.Text = ""
            desconto.Text = ""
            idprod.Text = ""
            codigodoproduto.Select()
            codigodoproduto.Focus()
        End If
        'Resetar, F9! Comentário para manter DESIGN de END. de Botões.

        'Fechar a venda, F4.
        If e.KeyCode = Keys.F4 Then
            ' Copies every sale row, with all six columns, into fecharVenda2's list before the
            ' payment form opens. The counter i advances in step with the For Each, so it always
            ' indexes the current item.
            If Not ListView1.Items.Count = "0" Then
                ''Preparando para receber o Real Valor
                ListView1.MultiSelect = False
                ListView1.FullRowSelect = True
                Dim i As Integer = "0"
                For Each item As ListViewItem In ListView1.Items()
                    Dim itemToAdd As New ListViewItem
                    itemToAdd.Text = ListView1.Items(i).Text
                    itemToAdd.SubItems.Add(ListView1.Items(i).SubItems(1).Text)
                    itemToAdd.SubItems.Add(ListView1.Items(i).SubItems(2).Text)
                    itemToAdd.SubItems.Add(ListView1.Items(i).SubItems(3).Text)
                    itemToAdd.SubItems.Add(ListView1.Items(i).SubItems(4).Text)
                    itemToAdd.SubItems.Add(ListView1.Items(i).SubItems(5).Text)
                    fecharVenda2.ListView1.Items.Add(itemToAdd)
                    i = i + 1
                Next
            End If
            ' After copying, a zero somado or a hidden somado stops the close. Only a visible,
            ' non-zero sale goes on to payment.
            If somado.Text = "R$ 0,00" Then
                codigodoproduto.Focus()
            Else
                If somado.Visible = False Then
                    MsgBox("A Venda Não Pode Ser Fechada Sem Valores! ", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                    codigodoproduto.Focus()
                Else

                    'Atualizando ao fechar venda na hora do pagamento. Para mostrar o Real Valor a ser pago
                    Dim total As Decimal
                    total = 0
                    For Each item As ListViewItem In ListView1.Items
                        total = total + IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
                        ''Verificar se há um Valor.(SOMADO)
                        somado.Visible = True
                    Next

                    'Quando for fechar a compra, a verificação "somado" deverá ser tal.
                    Dim st As String = total.ToString("C")
                    Label8.Text = total
                    TextBox1.Text = st
                    ' LabelValorF takes somado's text, which holds the total from the last
                    ' recalculation, not the st just computed here.
                    LabelValorF.Text = somado.Text
                    ' ShowDialog blocks until the payment form closes. The product list reload
                    ' below runs only afterwards.
                    fecharVenda2.ShowDialog()
                    Dim reader As OleDbDataReader = Nothing
                    Dim reader1 As OleDbDataReader = Nothing

                    ' Each name in tprodutos is appended to ListBox1. The existing entries are
                    ' cleared first.
                    Using connection As OleDbConnection = GetConnection()
                        Try
                            connection.Open()
                            Dim strSQL As String
                            strSQL = "SELECT * from tprodutos"
                            Dim command As OleDbCommand = New OleDbCommand(strSQL, connection)
                            Dim command1 As OleDbCommand = New OleDbCommand(strSQL, connection)
                            ' Only command1 feeds the adapter. Filling a DataSet table named
                            ' tprodutos lets the loop read rows by column name.
                            Dim adapter As OleDbDataAdapter = New OleDbDataAdapter(command1)
                            Dim ds As DataSet = New DataSet
                            adapter.Fill(ds, "tprodutos")
                            ' Clearing first means ListBox1 ends up with exactly one entry per
                            ' product row, in query order.
                            ListBox1.Items.Clear()
                            For Each row As DataRow In ds.Tables("tprodutos").Rows
                                ListBox1.Items.Add(row.Item("produtorecebido").ToString())
                            Next
                        Catch ex As Exception
                            MsgBox("Erro ao Carregar os Produtos: " & ex.Message, MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                            codigodoproduto.Text = ""
                            nomedoproduto.Text = ""
                            codigodoproduto.Focus()
                        Finally
                            connection.Close()
                        End Try
                    End Using
                End If
            End If
        End If

        'Focar TextBox de Código ao fechar Form de Pagto.
        codigodoproduto.Focus()

        ''Abrir Form de Preparação (Cozinha de Restaurantes...)
        If e.KeyCode = Keys.F8 Then
            formPrepacao.Show()
            ' Show is non-modal, so disabling this form keeps input on formPrepacao until
            ' something sets Enabled back to True.
            Me.Enabled = False
        End If


        'Verificação de Cancelar Item, F10. Habilita configuração de Campos conforme necessário.
        If e.KeyCode = Keys.F10 Then
            btnf10()
        End If

        'Cancelar a venda Toda, F11. Resetando Campos.
        If e.KeyCode = Keys.F11 Then
            btnf11()
        End If

        ''PESQUISAR PRODUTOS SIMILARES.
        If e.KeyCode = Keys.F2 Then
            codigodoproduto.Select()
            codigodoproduto.Focus()
            ' After the stock search closes, the focus goes to quantity if a code was filled in,
            ' and otherwise stays on the code box.
            FormConsultaEstoque.ShowDialog()
            If codigodoproduto.Text = "" Then
                codigodoproduto.Select()
                codigodoproduto.Focus()
            Else
                quantidade.Select()
                quantidade.Focus()
            End If
        End If

        ''ABRIR datagridview1 de produtorecebido para troca de resultados!
        If e.KeyCode = Keys.F5 Then
            ' F5 reveals the product grid and gives it the focus. Its KeyDown and CellContentClick
            ' handlers then hide it again once a choice is made.
            DataGridView1.Visible = True
            DataGridView1.Select()
            DataGridView1.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Key handling while the product grid has the focus: Enter picks the current product, F1 opens
    ''' the name filter, Escape backs out, and F7 and F12 mirror the till's keys.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown


        ''ABRIR datagridview1 de produtorecebido NA HORA DE TROCAR DE aCCESSO A DATAGRID SOLTO!
        If e.KeyCode = Keys.Enter Then
            DataGridView1.Focus()
            DataGridView1.Visible = False
            nomedoproduto.Text = ProdutorecebidoTextBox.Text
            codigodoproduto.Text = CodbarrasTextBox.Text
            precounitario.Text = PrecovendaTextBox.Text
            idprod.Text = IdprodutoTextBox.Text
            ' Reloads trecebermercadorias into SistemaDataSet after the pick, so the grid next
            ' opens with the full product table.
            TrecebermercadoriasTableAdapter.Fill(SistemaDataSet.trecebermercadorias)

            quantidade.Text = ""
            quantidade.Focus()
        End If

        ''BUSCA POR PRODUTORECEBIDO NO TOOLSTRIP
        If e.KeyCode = Keys.F1 Then
            ' Shows the filter toolbar and its label, and focuses the name box so the operator can
            ' type at once.
            FillByProdToolStrip.Visible = True
            Label13.Visible = True
            ProdutorecebidoToolStripTextBox.Select()
            ProdutorecebidoToolStripTextBox.Focus()
        End If

        ''Voltar ao padrão
        If e.KeyCode = Keys.Escape Then
            DataGridView1.Focus()
            DataGridView1.Visible = False
            ' Escape hides the grid and the filter and refills the table without copying any
            ' product into the sale fields.
            TrecebermercadoriasTableAdapter.Fill(SistemaDataSet.trecebermercadorias)

            FillByProdToolStrip.Visible = False
            Label13.Visible = False
            codigodoproduto.Focus()
        End If

        ''FAZENDO A CONSULTADE PRECOS.
        'Fazendo a Verificação do F7!
        If e.KeyCode = Keys.F7 Then

            FormConsultaPreco.ShowDialog()

        End If

        ''FECHAR O CAIXA.
        If e.KeyCode = Keys.F12 Then
            If somado.Visible = False Then
                formFecharSistema.ShowDialog()
            Else
                MsgBox("Existe Uma Venda Aberta no Sistema!" & vbLf & "Para Encerrar o Caixa, Conclua ou Cancela a Venda.", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                codigodoproduto.Select()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Recomputes the sale total the same way as recalcular but writes it only to Label8, TextBox1
    ''' and LabelValorF. It leaves somado and valortotal untouched.
    ''' </summary>
    Public Sub fechar()

        'Atualizando o Preço Total da Conta!
        Dim total As Decimal
        total = 0

        For Each item As ListViewItem In ListView1.Items
            total = total + IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
        Next

        Dim st As String = total.ToString("C")
        Label8.Text = total
        TextBox1.Text = st
        LabelValorF.Text = TextBox1.Text

    End Sub

    Public Sub totalcomprado()

        Dim resultado As String
        resultado = TextBox1.Text

    End Sub

    Private Sub NdoCaixaTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Rebuilds the till title and operator caption. StrConv ProperCase turns a login such as
        ' "OPERADOR" into "Operador".
        caixam.Text = "CAIXA " & NdoCaixaTextBox1.Text
        Label9.Text = "Operador(a): " & StrConv(strLogin, VbStrConv.ProperCase)
    End Sub

    Private Sub CidadeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cidadetempo.Text = CidadeTextBox.Text
    End Sub

    Private Sub EnderecoTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the current login in a message box.
        MsgBox(strLogin)

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        flivre()

    End Sub

    ''' <summary>
    ''' The till is declared free only when somado holds no amount: "0" as Load and the payment leave
    ''' it, or "R$ 0,00" as a cancelled sale and Nova Venda on an empty till leave it.
    ''' </summary>
    Private Sub flivre()

        ' Any non-zero amount in somado blocks the free-till form and reports that amount.
        If CDec(somado.Text) <> 0 Then
            codigodoproduto.Text = ""
            MsgBox("O Caixa Não Pode Ser Declarado Como Livre! " & vbLf & "Existe Uma Venda Aberta no Sistema Com Valor de " & somado.Text & ".", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
        Else
            codigodoproduto.Text = ""
            ' As with F8, formLivre is non-modal and this form is disabled meanwhile.
            formLivre.Show()
            Me.Enabled = False
        End If
        codigodoproduto.Focus()


    End Sub

    ''' <summary>
    ''' Focusing ListBox1 first and then the code box leaves the input focus on the product code.
    ''' </summary>
    Public Sub seleciona()

        ListBox1.Focus()
        codigodoproduto.Select()
        codigodoproduto.Focus()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        fecharVenda2.ShowDialog()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        FillByProdToolStrip.Visible = False
        Label13.Visible = False

        DataGridView1.Focus()
        DataGridView1.Visible = False
        nomedoproduto.Text = ProdutorecebidoTextBox.Text
        codigodoproduto.Text = CodbarrasTextBox.Text
        precounitario.Text = PrecovendaTextBox.Text
        idprod.Text = IdprodutoTextBox.Text

        TrecebermercadoriasTableAdapter.Fill(SistemaDataSet.trecebermercadorias)

        quantidade.Text = ""
        quantidade.Focus()
    End Sub

    Public Sub ListBox1novo()
        ''Foco no codigoproduto no ListBox1.
        codigodoproduto.Select()
        codigodoproduto.Focus()

    End Sub

    Private Sub caixam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        caixam.Text = "CAIXA " & NdoCaixaTextBox1.Text
        Label9.Text = "Operador(a): " & StrConv(strLogin, VbStrConv.ProperCase)
    End Sub

    ''' <summary>
    ''' Updates the till title and operator caption whenever the till number changes.
    ''' </summary>
    Private Sub NdoCaixaTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NdoCaixaTextBox1.TextChanged
        caixam.Text = "CAIXA " & NdoCaixaTextBox1.Text
        Label9.Text = "Operador(a): " & StrConv(strLogin, VbStrConv.ProperCase)
    End Sub

    ''' <summary>
    ''' Looks up the typed barcode, fills the product fields from the first match and, when a
    ''' quantity is present, appends a sale row and refreshes the totals. Any exception inside,
    ''' including a lookup that returns no rows, goes to the Catch, which reports the product as not
    ''' found and clears the code and name.
    ''' </summary>
    Private Sub carregaProduto()

        Using connection As OleDbConnection = GetConnection()
            Try
                connection.Open()

                Dim query As String
                ' The OleDb parameter is positional, so the "?" name is ignored. Wrapping the code
                ' in % matches any barcode that contains the typed text, and only the first row
                ' returned is used; CodigoExatoPrimeiro puts an exact match first.
                query = "SELECT * from Trecebermercadorias WHERE codbarras LIKE ?"
                Dim command As OleDbCommand = New OleDbCommand(query, connection)
                command.Parameters.AddWithValue("?", "%" & codigodoproduto.Text & "%")
                Dim adapter As OleDbDataAdapter = New OleDbDataAdapter(command)

                Dim table As DataTable = New DataTable
                adapter.Fill(table)
                CodigoExatoPrimeiro(table, codigodoproduto.Text)
                DataGridView10.DataSource = table

                ' This value comes from TrecebermercadoriasDataGridView, while the fields below
                ' read the freshly filled DataGridView10.
                TextBox2.Text = TrecebermercadoriasDataGridView.Rows(0).Cells(0).Value

                recebecodigo.Text = codigodoproduto.Text

                CodbarrasTextBox1.Text = codigodoproduto.Text
                ' The fields are read by column position from row 0: 0 id, 9 barcode, 2 name, 11
                ' stock, 5 sale price, 7 quantity sold and 13 baixa. The barcode set from the
                ' typed code is then replaced by the stored one.
                IdprodutoTextBox1.Text = DataGridView10.Rows(0).Cells(0).Value
                CodbarrasTextBox1.Text = DataGridView10.Rows(0).Cells(9).Value
                ProdutorecebidoTextBox1.Text = DataGridView10.Rows(0).Cells(2).Value
                QuantnoestoqueTextBox1.Text = DataGridView10.Rows(0).Cells(11).Value
                PrecovendaTextBox1.Text = DataGridView10.Rows(0).Cells(5).Value
                QuantidadevendidaTextBox1.Text = DataGridView10.Rows(0).Cells(7).Value
                QuantdadeestoqueTextBox1.Text = DataGridView10.Rows(0).Cells(11).Value
                BaixaTextBox1.Text = DataGridView10.Rows(0).Cells(13).Value

                precounitario.Text = PrecovendaTextBox1.Text
                nomedoproduto.Text = ProdutorecebidoTextBox1.Text
                idprod1.Text = IdprodutoTextBox1.Text

                ' When no sale is open, the payment form's list is cleared so that a new sale
                ' starts without earlier rows.
                If somado.Visible = False Then
                    fecharVenda2.ListView1.MultiSelect = False
                    fecharVenda2.ListView1.FullRowSelect = True
                    fecharVenda2.ListView1.Select()
                    fecharVenda2.ListView1.Items.Clear()

                End If

                ' A blank or non-numeric quantity is rejected and cleared. The check below then
                ' sees an empty quantity and adds no row.
                If Not IsNumeric(quantidade.Text) Then
                    MsgBox("O Valor da Quantidade Que Foi Informado é Inválido. Corrija-o, Por Favor. ", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                    quantidade.Text = ""
                    quantidade.Focus()
                End If
                If quantidade.Text <> "" And precounitario.Text <> "" Then
                    Dim currencyValue As Double
                    ' The price is rewritten in currency format, and the subtotal multiplies the
                    ' quantity by the price read back from that text. For example, quantity 3 at
                    ' 2,50 gives a subtotal of 7,50.
                    currencyValue = CType(precounitario.Text, Double)
                    precounitario.Text = currencyValue.ToString("C")
                    Dim currencyValue1 As Double
                    currencyValue1 = CType(quantidade.Text, Double) * CType(precounitario.Text, Double)
                    subtotal.Text = currencyValue1.ToString("C")

                    ListBox1.Focus()

                    ' The row is appended only when IdprodutoTextBox is non-blank. This box is a
                    ' different one from IdprodutoTextBox1 filled above.
                    If Trim(IdprodutoTextBox.Text) = "" Then
                        MsgBox("Produto Não Localizado!", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                        IdprodutoTextBox.Focus()
                    Else
                        Dim ItenstoAdd As New ListViewItem
                        ItenstoAdd.Text = idprod1.Text
                        ItenstoAdd.SubItems.Add(codigodoproduto.Text)
                        ItenstoAdd.SubItems.Add(nomedoproduto.Text)
                        ItenstoAdd.SubItems.Add(precounitario.Text)
                        ItenstoAdd.SubItems.Add(quantidade.Text)
                        ItenstoAdd.SubItems.Add(subtotal.Text)
                        ListView1.Items.Add(ItenstoAdd)
                        codigodoproduto.Focus()
                        somado.Visible = True

                    End If
                    Dim total As Decimal
                    total = 0
                    For Each item As ListViewItem In ListView1.Items
                        ' Totals are recomputed over all rows, including the one just added, and
                        ' published as in recalcular.
                        total = total + IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)

                    Next


                    Dim st As String = total.ToString("C")
                    Label8.Text = total
                    TextBox1.Text = st
                    somado.Text = TextBox1.Text
                    valortotal.Text = somado.Text
                    somado.Visible = True

                End If

            Catch ex As Exception
                MsgBox("Produto Não Localizado!", MsgBoxStyle.Information, "Orvenia Sistema de Gerenciamento")
                codigodoproduto.Text = ""
                nomedoproduto.Text = ""
                codigodoproduto.Focus()
            Finally
                connection.Close()

            End Try
        End Using
        ' Runs after the Using block whether the lookup succeeded or failed, followed by enabling
        ' Timer2 and setting label12 to 2.
        limpatela()

        Timer2.Enabled = True
        label12.Text = 2
        codigodoproduto.Focus()
    End Sub
End Class
