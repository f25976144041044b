' Runs the checkout screen of a point-of-sale form: keys and buttons add products to ListView1,
' recompute the sale total, cancel single items or the whole sale, and hand the item list to
' fecharVenda2 for closing. Each ListView1 row holds id, code, name, unit price, quantity and
' subtotal in that order, and every total loop reads quantity from column 4 and subtotal from
' column 5. The visibility of somado works as the open-sale flag shared by the handlers: adding an
' item or calling recalcula sets it, and cancelling the last item or the whole sale clears it.
' Closing a sale copies the rows into fecharVenda2, shows it modally, then reloads ListBox1 from
' the tprodutos table.
Imports System.Data.OleDb
Partial Public Class FormCaixa
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles function keys typed in the quantity field: F3 and F9 return to the code field, F12
    ''' and F8 open other forms, F4 closes the sale, and Enter adds the current product as a row.
    ''' </summary>
    Private Sub quantidade_KeyDown(sender As Object, e As KeyEventArgs) Handles quantidade.KeyDown

        If e.KeyCode = Keys.F3 Then

            codigodoproduto.Focus()

        End If

        If e.KeyCode = Keys.F9 Then

            ' F9 clears the entry fields and valortotal but leaves the ListView1 rows and somado
            ' as they are, the same as Button7.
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


        If e.KeyCode = Keys.F12 Then

            ' The closing dialog opens only when no sale is open; a visible somado means items are
            ' still pending.
            If somado.Visible = False Then

                formFecharSistema.ShowDialog()
            Else
                MsgBox("Existe Uma Venda Aberta no Sistema!" & vbLf & "Para Encerrar o Caixa, Conclua ou Cancela a Venda.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                codigodoproduto.Select()
            End If

        End If

        If e.KeyCode = Keys.F8 Then
            ' formPrepacao is shown non-modally, and disabling this form keeps input on it;
            ' Button6 opens the same form but leaves this one enabled.
            formPrepacao.Show()
            Me.Enabled = False
        End If

        If e.KeyCode = Keys.F4 Then
            ' Every row, all six columns, is copied into fecharVenda2.ListView1 before the total
            ' is checked, so each F4 press appends a fresh copy; the Enter key empties that list
            ' again when no sale is open.
            If ListView1.Items.Count <> "0" Then
                ListView1.MultiSelect = False
                ListView1.FullRowSelect = True

                Dim i As Integer

                i = "0"

                ' i advances in step with the For Each, so row i is always the current item.
                For Each currIt As ListViewItem In ListView1.Items

                    Dim myNewItemx As New ListViewItem()
                    myNewItemx.Text = ListView1.Items.Item(i).Text
                    myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(1).Text)
                    myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(2).Text)
                    myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(3).Text)
                    myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(4).Text)
                    myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(5).Text)

                    fecharVenda2.ListView1.Items.Add(myNewItemx)

                    i = i + 1

                Next

            End If
            ' A total text equal to the formatted zero means there is nothing to close, so focus
            ' just returns to the code field.
            If somado.Text = "R$ 0,00" Then

                codigodoproduto.Focus()

            Else
                If somado.Visible = False Then

                    MsgBox("A Venda Não Pode Ser Fechada Sem Valores! ", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                    codigodoproduto.Focus()
                Else


                    ' The total is recomputed from the rows rather than read from somado: a row
                    ' adds its subtotal text (column 5) only when its quantity text (column 4) is
                    ' numeric, otherwise 0. Example: two rows with numeric quantities and
                    ' subtotals 10.00 and 5.50 give 15.50.
                    Dim total As Decimal = 0.0
                    For Each item As ListViewItem In ListView1.Items
                        total += IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
                        somado.Visible = True
                    Next item
                    Dim y = total.ToString("C")

                    ' Label8 keeps the plain number and TextBox1 the currency text, while
                    ' LabelValorF takes somado, which holds the total from the last item added or
                    ' the last recalcula.
                    Label8.Text = total
                    TextBox1.Text = y
                    LabelValorF.Text = somado.Text

                    ' The dialog is modal, so the product list below is reloaded only after the
                    ' closing dialog returns.
                    fecharVenda2.ShowDialog()


                    Dim Dr As OleDbDataReader
                    Dim dr1 As OleDbDataReader

                    Using cn As OleDbConnection = GetConnection()

                        Try

                            cn.Open()

                            Dim sql As String = "SELECT * from tprodutos"

                            Dim cmd As OleDbCommand = New OleDbCommand(sql, cn)

                            Dim cmd1 As OleDbCommand = New OleDbCommand(sql, cn)

                            Dim great As OleDbDataAdapter = New OleDbDataAdapter(cmd1)

                            Dim ds As New DataSet

                            ' Reads the whole tprodutos table into ds under the name tprodutos,
                            ' which the loop below then indexes by that name.
                            great.Fill(ds, "tprodutos")

                            ' Every produtorecebido value is appended to ListBox1 each time a sale
                            ' is closed. The list is cleared first.
                            ListBox1.Items.Clear()
                            For Each rows As DataRow In ds.Tables("tprodutos").Rows


                                ListBox1.Items.Add(rows("produtorecebido").ToString)

                            Next

                        Catch ex As Exception
                            ' Any failure while opening or reading tprodutos shows the error text.
                            MsgBox("Erro ao Carregar os Produtos: " & ex.Message, MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                            codigodoproduto.Text = ""
                            nomedoproduto.Text = ""

                            codigodoproduto.Focus()

                        Finally
                            ' Close runs whether or not loading failed; the Using block then
                            ' disposes the connection.
                            cn.Close()
                        End Try
                    End Using
                End If
            End If
        End If


        '===================================================================================================================



        '====================================================================================================================
        'Tecla ENTER----------------------------------------------------------------------
        '====================================================================================================================

        If e.KeyCode = Keys.Enter Then

            ' With no sale open, the closing dialog's list is emptied so that rows copied by an
            ' earlier F4 or Button2 don't carry over into the new sale.
            If somado.Visible = False Then
                fecharVenda2.ListView1.MultiSelect = False
                fecharVenda2.ListView1.FullRowSelect = True
                fecharVenda2.ListView1.Select()

                fecharVenda2.ListView1.Items.Clear()

            End If


            ' IsNumeric is False for an empty string too, so a blank quantity is rejected here and
            ' the handler stops before any row is added.
            If IsNumeric(quantidade.Text) = False Then
                MsgBox("O Valor da Quantidade Que Foi Informado é Inválido. Corrija-o, Por Favor. ", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                quantidade.Text = ""
                quantidade.Focus()
                Exit Sub
            End If

            If quantidade.Text <> "" And precounitario.Text <> "" Then
                ' The price text is converted to Double and written back in currency format before
                ' the subtotal is computed as quantity times unit price, for example 3 times 2.50
                ' giving 7.50, shown as a currency subtotal.
                Dim v1 As Double = precounitario.Text
                precounitario.Text = v1.ToString("C")


                Dim calculovalorunitario As Double = (quantidade.Text) * (precounitario.Text)

                subtotal.Text = calculovalorunitario.ToString("C")


                ListBox1.Focus()

                ' A blank IdprodutoTextBox counts as a failed product lookup: the subtotal is
                ' still shown but no row is added, and the totals below are recomputed all the
                ' same.
                If Trim(IdprodutoTextBox.Text) = "" Then
                    MsgBox("Produto Não Localizado!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                    IdprodutoTextBox.Focus()


                Else
                    ' The row id comes from the first cell of DataGridView10's first row, so that
                    ' grid must hold at least one row whenever IdprodutoTextBox is filled.
                    idprod.Text = DataGridView10.Rows(0).Cells(0).Value


                    ' This column order (id, code, name, unit price, quantity, subtotal) is what
                    ' every total loop and the copy into fecharVenda2 rely on.
                    Dim myNewItem As New ListViewItem()
                    myNewItem.Text = idprod.Text
                    myNewItem.SubItems.Add(codigodoproduto.Text)
                    myNewItem.SubItems.Add(nomedoproduto.Text)
                    myNewItem.SubItems.Add(precounitario.Text)
                    myNewItem.SubItems.Add(quantidade.Text)
                    myNewItem.SubItems.Add(subtotal.Text)
                    ListView1.Items.Add(myNewItem)
                    codigodoproduto.Focus()

                    somado.Visible = True
                End If

                'total e calculo.----------------------------------------------------------------------
                Dim total As Decimal = 0.0
                ' Same summation as recalcula; the result goes to somado and valortotal so both
                ' show the new sale total.
                For Each item As ListViewItem In ListView1.Items
                    total += IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
                Next item
                Dim y = total.ToString("C")

                Label8.Text = total
                TextBox1.Text = y

                somado.Text = TextBox1.Text

                valortotal.Text = somado.Text


                somado.Visible = True


                ' Runs after the totals are set; label12 is set to 2 and Timer2 enabled, then the
                ' tick handler is also called once directly.
                limpatela()
                Timer2.Enabled = True
                label12.Text = 2
                codigodoproduto.Focus()


                Timer2_Tick()
            End If

        End If

    End Sub
    Private Sub outros()

        ListBox1.Select()


    End Sub


    ''' <summary>
    ''' Recomputes the total from ListView1 and reports whether a sale is open; it never clears or
    ''' closes anything.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click   'Botao Finalizar Venda

        ' The message appears when valortotal shows the formatted zero, and the recomputation
        ' below still runs afterwards.
        If (valortotal.Text) = "R$ 0,00" Then
            MsgBox("Nada Foi Alterado, Pois o Sistema Já Gerou Uma Venda Anteriormente. Basta Adicionar Itens.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            ListBox1.Focus()
        End If

        Dim total As Decimal = 0.0
        For Each item As ListViewItem In ListView1.Items
            total += IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
        Next item
        Dim y = total.ToString("C")
        Label8.Text = total
        TextBox1.Text = y
        somado.Text = TextBox1.Text
        valortotal.Text = somado.Text


        ' After recomputing, a zero total leaves the cashier free to start; any other amount is
        ' reported as an open sale together with its value.
        If somado.Text = "R$ 0,00" Then
            ListBox1.Focus()
            ListBox1.Select()

        Else

            MsgBox("Exixte uma Venda Aberta! Cancele ou Conclua a Venda Atual." & vbLf & "O Valor da Venda Atual é de: " & somado.Text, MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            ListBox1.Focus()
            ListBox1.Select()

        End If

    End Sub

    ''' <summary>
    ''' Mouse path for closing the sale, with the same steps as the F4 key plus a final return to
    ''' the code field.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ListView1.Items.Count <> "0" Then
            ListView1.MultiSelect = False
            ListView1.FullRowSelect = True

            Dim i As Integer

            i = "0"

            For Each currIt As ListViewItem In ListView1.Items

                Dim myNewItemx As New ListViewItem()
                myNewItemx.Text = ListView1.Items.Item(i).Text
                myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(1).Text)
                myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(2).Text)
                myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(3).Text)
                myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(4).Text)
                myNewItemx.SubItems.Add(ListView1.Items.Item(i).SubItems(5).Text)

                fecharVenda2.ListView1.Items.Add(myNewItemx)

                i = i + 1

            Next
        End If
        If somado.Text = "R$ 0,00" Then

            codigodoproduto.Focus()

        Else
            If somado.Visible = False Then

                MsgBox("A Venda Não Pode Ser Fechada Sem Valores! ", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                codigodoproduto.Focus()
            Else


                Dim total As Decimal = 0.0
                For Each item As ListViewItem In ListView1.Items
                    total += IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
                    somado.Visible = True
                Next item
                Dim y = total.ToString("C")

                Label8.Text = total
                TextBox1.Text = y
                LabelValorF.Text = somado.Text

                fecharVenda2.ShowDialog()


                Dim Dr As OleDbDataReader
                Dim dr1 As OleDbDataReader

                Using cn As OleDbConnection = GetConnection()

                    Try

                        cn.Open()

                        Dim sql As String = "SELECT * from tprodutos"

                        Dim cmd As OleDbCommand = New OleDbCommand(sql, cn)

                        Dim cmd1 As OleDbCommand = New OleDbCommand(sql, cn)

                        Dim great As OleDbDataAdapter = New OleDbDataAdapter(cmd1)

                        Dim ds As New DataSet

                        great.Fill(ds, "tprodutos")

                        ListBox1.Items.Clear()
                        For Each rows As DataRow In ds.Tables("tprodutos").Rows


                            ListBox1.Items.Add(rows("produtorecebido").ToString)

                        Next

                    Catch ex As Exception
                        MsgBox("Erro ao Carregar os Produtos: " & ex.Message, MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                        codigodoproduto.Text = ""
                        nomedoproduto.Text = ""

                        codigodoproduto.Focus()

                    Finally
                        cn.Close()
                    End Try
                End Using
            End If
        End If
        codigodoproduto.Focus()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click   'Botao Pesquisa 

        ' Reveals the DataGridView1 search grid and gives it focus.
        DataGridView1.Visible = True
        DataGridView1.Select()
        DataGridView1.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Abre o formulario de valorD
        If somado.Visible = True Then
            ' Discount and fee entry only applies to an open sale: both fields are enabled and
            ' reset to 0 before porcentForm opens modally; with no open sale focus simply goes
            ' back to the code field.
            taxa.Enabled = True
            desconto.Enabled = True
            taxa.Text = 0
            desconto.Text = 0

            porcentForm.ShowDialog()
        Else
            codigodoproduto.Select()
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

    End Sub

    ''' <summary>
    ''' Unlike F8, this opens formPrepacao without disabling this form.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        formPrepacao.Show()  'Abre tela de prepação.

    End Sub

    ''' <summary>
    ''' Clears the entry fields like F9, leaving the ListView1 rows and somado unchanged.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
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
    End Sub

    ''' <summary>
    ''' Linear search of the first column (the product id) of the given ListView; both sides are
    ''' trimmed, the first match wins and -1 means none. Example: rows "12" and "7" searched for " 7
    ''' " return 1; an empty list returns -1 straight away.
    ''' </summary>
    Private Function EncontraItem(ByVal LV As ListView, ByVal TextToFind As String) As Integer
        '=========================================


        ' ------0-----procurar por linhasem um ListView


        '=========================================
        For r As Integer = 0 To LV.Items.Count - 1 '0 to end of rows
            If Trim(LV.Items(r).Text) = Trim(TextToFind) Then  ' search column for a matching data value
                Return r  ' return row number if match is found
            End If
        Next
        Return -1

    End Function


    ''' <summary>
    ''' Same search as EncontraItem, returning the index of the first row whose trimmed id equals
    ''' the trimmed text, or -1.
    ''' </summary>
    Private Function EncontraItem1(ByVal LV As ListView, ByVal TextToFind As String) As Integer

        '=========================================
        'procurar por linhasem um ListView
        '=========================================
        For r As Integer = 0 To LV.Items.Count - 1 '0 to end of rows
            If Trim(LV.Items(r).Text) = Trim(TextToFind) Then  ' search column for a matching data value
                Return r  ' return row number if match is found
            End If
        Next
        Return -1

    End Function

    ''' <summary>
    ''' Removes one item by id after asking for it with InputBox; a cancelled InputBox returns an
    ''' empty string, which matches only a row whose id is blank.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        'Cancelar Itens 

        '====================================================

        'Função Encontra item: Permite Localizar o item no ListView para objetivo de Exclusão
        'No campo descrição será informado o produto. A Função manda aqui para achar no ListView. O valor é retornado aqui
        'para entrar no método remoção para exclusão.

        '=======================================================================

        If ListView1.Items.Count <> "0" Then
            ListView1.MultiSelect = False
            ListView1.FullRowSelect = True

            Dim produtoprocurado As String = InputBox("Informe a ID do Produto deseja cancelar." + _
                                                      vbLf + vbLf + vbLf + vbLf + _
                                                      "ID do Produto:", _
                                                      "Sistema de Gerenciamento - Cancelar Item", , , )

            Dim index As Integer = EncontraItem(ListView1, produtoprocurado)

            If index <> -1 Then

                ' With MultiSelect off, selecting this row leaves it as the only selected item, so
                ' the loop below removes just that row.
                ListView1.Items(index).Selected = True
                ListView1.Focus()
                ListView1.SelectedItems(0).EnsureVisible()

                For Each item As ListViewItem In Me.ListView1.SelectedItems
                    item.Remove()
                Next

                MsgBox("Produto Cancelado da Lista de Compras!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

                ' recalcula marks the sale open again even when the list is now empty, so the
                ' flag is hidden again when no rows remain.
                recalcula()
                If ListView1.Items.Count = 0 Then somado.Visible = False
            Else

                MsgBox("A Lista de Compras Não Foi Alterada!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

            End If
            codigodoproduto.Focus()

        Else
            MsgBox("Na Lista de Compras Não Existem Itens Para Cancelamento!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

        End If

        codigodoproduto.Focus()

    End Sub
    ''' <summary>
    ''' Same item cancellation as Button8, with the same prompt, messages and focus steps, but
    ''' callable without a click event.
    ''' </summary>
    Private Sub btnf10()

        'Cancelar Itens 

        '====================================================

        'Função Encontra item: Permite Localizar o item no ListView para objetivo de Exclusão
        'No campo descrição será informado o produto. A Função manda aqui para achar no ListView. O valor é retornado aqui
        'para entrar no método remoção para exclusão.

        '=======================================================================

        If ListView1.Items.Count <> "0" Then
            ListView1.MultiSelect = False
            ListView1.FullRowSelect = True

            Dim produtoprocurado As String = InputBox("Informe a ID do Produto deseja cancelar." + _
                                                      vbLf + vbLf + vbLf + vbLf + _
                                                      "ID do Produto:", _
                                                      "Sistema de Gerenciamento - Cancelar Item", , , )

            Dim index As Integer = EncontraItem(ListView1, produtoprocurado)

            If index <> -1 Then

                ListView1.Items(index).Selected = True
                ListView1.Focus()
                ListView1.SelectedItems(0).EnsureVisible()

                For Each item As ListViewItem In Me.ListView1.SelectedItems
                    item.Remove()
                Next

                MsgBox("Produto Cancelado da Lista de Compras!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

                recalcula()
                If ListView1.Items.Count = 0 Then somado.Visible = False
            Else

                MsgBox("A Lista de Compras Não Foi Alterada!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

            End If

            codigodoproduto.Focus()

        Else
            MsgBox("Na Lista de Compras Não Existem Itens Para Cancelamento!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

        End If

        codigodoproduto.Focus()
    End Sub

    ''' <summary>
    ''' Cancels the whole sale only if the text typed in FormCancVenda equals the first ten
    ''' characters of MaskedTextBox1; Left returns the whole string when it has fewer than ten
    ''' characters.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        FormCancVenda.ShowDialog()

        recebeautorizacao.Text = FormCancVenda.TextBox1.Text

        Dim Str1 As String = MaskedTextBox1.Text
        Dim Str2 As String = Microsoft.VisualBasic.Left(Str1, 10)


        If recebeautorizacao.Text = Str2 Then

            ListView1.MultiSelect = False
            ListView1.FullRowSelect = True

            ListView1.Select()
            ListView1.Items.Clear()
            ' recalcula runs on the now empty list, so the total becomes the formatted zero; it
            ' also shows somado, which is why somado is hidden again after the message.
            recalcula()

            nomedoproduto.Text = ""
            precounitario.Text = ""
            subtotal.Text = ""
            valortotal.Text = ""
            codigodoproduto.Text = ""
            quantidade.Text = ""
            taxa.Text = ""
            desconto.Text = ""
            idprod.Text = ""

            MsgBox("Venda Cancelada no Sistema!" & vbLf & "A Lista de Compras Já Está Preparada Para Uma Nova Venda!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            somado.Visible = False
            codigodoproduto.Select()


        Else

            MsgBox("A Venda Não Foi Cancelada!" & vbLf & "Para Cancelar uma Venda, é Necessário Autorização da Zenretor. Registre o programa e obtenha a senha para essa cópia.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            codigodoproduto.Select()
        End If


    End Sub

    ''' <summary>
    ''' Whole-sale cancellation like Button9, checked against the same first ten characters, but
    ''' with a shorter refusal message and focus passed through ListBox1.
    ''' </summary>
    Private Sub btnf11()
        FormCancVenda.ShowDialog()

        recebeautorizacao.Text = FormCancVenda.TextBox1.Text

        Dim Str1 As String = MaskedTextBox1.Text
        Dim Str2 As String = Microsoft.VisualBasic.Left(Str1, 10)


        If recebeautorizacao.Text = Str2 Then

            ListView1.MultiSelect = False
            ListView1.FullRowSelect = True

            ListView1.Select()
            ListView1.Items.Clear()
            recalcula()

            nomedoproduto.Text = ""
            precounitario.Text = ""
            subtotal.Text = ""
            valortotal.Text = ""
            codigodoproduto.Text = ""
            quantidade.Text = ""
            taxa.Text = ""
            desconto.Text = ""
            idprod.Text = ""
            ListBox1.Select()

            MsgBox("Venda Cancelada no Sistema!" & vbLf & "A Lista de Compras Já Está Preparada Para Uma Nova Venda!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            somado.Visible = False

        Else

            MsgBox("A Venda Não Foi Cancelada!" & vbLf & "Para Cancelar Uma Venda, é Necessário Autorização.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

            ListBox1.Select()
            codigodoproduto.Select()

        End If


    End Sub

    ''' <summary>
    ''' Public, so it can be called from outside this form; it sums column 5 of each row whose
    ''' column 4 is numeric, writes the plain number to Label8 and the currency text to TextBox1,
    ''' somado and valortotal, and shows somado even for an empty list. Example: quantities "2" and
    ''' "x" with subtotals 10.00 and 4.00 give 10.00, since the second quantity isn't numeric.
    ''' </summary>
    Public Sub recalcula()

        Dim total As Decimal = 0.0
        For Each item As ListViewItem In ListView1.Items
            total += IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
        Next item
        Dim y = total.ToString("C")

        Label8.Text = total
        TextBox1.Text = y
        somado.Text = TextBox1.Text

        valortotal.Text = somado.Text
        somado.Visible = True
        codigodoproduto.Select()

    End Sub


End Class
