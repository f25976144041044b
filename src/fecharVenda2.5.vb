Imports System.Data.OleDb
Partial Public Class fecharVenda2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the laser-page receipt. Every row below the header is placed by two running Y
    ''' counters, so adding or removing a row means moving every Y value after it.
    ''' </summary>
    Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Stores the literal call text for this layout in FormCaixa.reimpressao, so the last
        ' receipt can be told apart from the thermal one, which stores "PrintDocument2.Print()".
        FormCaixa.reimpressao.Text = "PrintDocument1.Print()" '// MÉTODO DE CHAMADA PARA IMPRESSÃO DE CUPOM EM LASER
        PrintDocument1.DefaultPageSettings.Landscape = False '//ORIENTAÇÃO DE PÁGINA, EXIBE NA VERTICAL


        '----------------------- DECLARANDO VARIÁVEIS LOCAIS --------------------------------------------------------------
        Dim Ln As Integer '//CONTADOR DE ITENS NO FOR
        ' X numbers the printed items from 1. After the loop it is one past the last number, so X
        ' - 1 is the count shown at TOTAL DE ITENS.
        Dim X As Integer '//CONTADOR DE ITENS NO FOR
        ' Each item takes two rows: code and description at linhaquantidadetotal, then quantity
        ' and subtotal at linhatotal.
        Dim linhaquantidadetotal As Integer = 140 '//POSIÇÃO Y DO GRAPHICS
        ' Each item moves both counters down by 25. Item 1 prints at 140/150, item 2 at 165/175,
        ' and item 3 at 190/200.
        Dim linhatotal As Integer = 150 '//POSIÇÃO Y DO GRAPHICS

        Dim valorformatado As Decimal '//FORMATAÇÃO PARA MOEDA

        Dim totalSoma As Decimal '//  Soma dos decimais
        '----------------------- FINAL DAS DECLARAÇÕES --------------------------------------------------------------------

        X = "001" '//  CONTADOR DE ITENS LISTADOS NO DATAGRID

        ' Ln indexes FormCaixa.ListView1.Items alongside the For Each. It must go up exactly once
        ' per pass, in step with X.
        Ln = "0" '//LOOP QUE CONTA A LINHA DE ITEM
        ' A later page resumes at the first item that did not fit (see CupomSemEspaco).
        Ln = proximoItemCupom
        X = proximoItemCupom + 1

        '----------------------- INICIO STRING DE FORMATAÇÃO DE MOEDA PARA PRECO DA --------------------------------------------------------------------
        Dim sf As New StringFormat '//  Instancia o StringFormat para desconto
        sf.Alignment = StringAlignment.Far '//  Alinhar o texto a direita do StringFormat
        Dim sf2 As New StringFormat
        sf2.Alignment = StringAlignment.Center
        ' Mono clips text in a layout rectangle on the printer page to a wrongly scaled rectangle,
        ' so nothing would print; unclipped, the text lands where .NET draws it.
        sf.FormatFlags = StringFormatFlags.NoClip
        sf2.FormatFlags = StringFormatFlags.NoClip
        '----------------------- FINAL DA STRING FORMATADA --------------------------------------------------------------------

        '----------------------- FORMATANDO CAMPO ENDEREÇO --------------------------------------------------------------------
        e.Graphics.DrawString(StrConv(FormCaixa.txtendereco.Text, VbStrConv.Uppercase, 0), New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 15) '// USANDO FUNÇÃO STRCONV PARA FORMATAR PARA MAIÚSCULO
        '----------------------- FINAL DA FORMATAÇÃO -------------------------------------------------------------------------------------------------------------
        '----------------------- FORMATANDO CAMPO ENDEREÇO --------------------------------------------------------------------
        e.Graphics.DrawString(StrConv(FormCaixa.EnderecoLabel1.Text, VbStrConv.Uppercase, 0), New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, 30)
        '----------------------- FINAL DA FORMATAÇÃO -------------------------------------------------------------------------------------------------------------
        '----------------------- FORMATANDO CAMPO ENDEREÇO --------------------------------------------------------------------
        e.Graphics.DrawString(StrConv(FormCaixa.MaskedTextBox1.Text, VbStrConv.Uppercase, 0), New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 42)
        '----------------------- FINAL DA FORMATAÇÃO -------------------------------------------------------------------------------------------------------------

        '----------------------- AQUI INICIA AO CABEÇALHO NA COMFIGURAÇÃO LIVRE DE DOCUMENTO AUXILIAR -------------------------------------------------------------------------------------------------------------
        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 10, 54) '// CABEÇALHO
        ' Header titles are centred on X1 through sf2, so X1 is the centre of the text, not its
        ' left edge.
        Dim X1 As Single = 140  '// POSIÇÃO X DO DOCUMENTO AUXILIAR
        Dim Y1 As Single = 69   '// POSIÇÃO Y DO DOCUMENTO AUXILIAR
        Dim XT As Single = 270  '// POSIÇÃO X DO SERI NO CUPOM

        e.Graphics.DrawString(" DOCUMENTO AUXILIAR", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, X1, 69, sf2)
        e.Graphics.DrawString("  NOTA DE COMPRA", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, X1, 82, sf2) '// SUBCABEÇALHO

        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 10, 97) '// CABEÇALHO

        ' The vbLf splits the column header into two lines to match the two rows printed per item.
        ' The spacing is set by hand for the 7 pt font.
        e.Graphics.DrawString("ITEM  CODIGO         DESCRICAO                        VL ITEM" & vbLf & "  QTD.   UN. VL UNIT.                                       SUBTOTAL", New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 10, 110) '// CABEÇALHO

        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 10, 125) '// CABEÇALHO//
        '----------------------- TERMINA CABEÇALHO NA COMFIGURAÇÃO LIVRE DE DOCUMENTO AUXILIAR -------------------------------------------------------------------------------------------------------------


        '----------------------- AQUI INFORMAÇÕES PREENCHIDAS VINDO DO DATAGRIDVIEW RECUSO DMIN -------------------------------------------------------------------------------------------------------------

        For Each Item As ListViewItem In FormCaixa.ListView1.Items '//FOR PARA ITERAÇÃO DA LISTVIEW COMPLETA
            If Item.Index < proximoItemCupom Then Continue For
            If CupomSemEspaco(e, linhatotal, Me.Font.Height, Ln) Then Exit Sub

            ' The row reads FormCaixa.ListView1, not this form's ListView1. SubItems(0) is the
            ' code and SubItems(2) the description.
            e.Graphics.DrawString(X & "    " & FormCaixa.ListView1.Items(Ln).SubItems(0).Text & "  " & StrConv(FormCaixa.ListView1.Items(Ln).SubItems(2).Text, VbStrConv.Uppercase, 0), New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 10, linhaquantidadetotal)
            e.Graphics.DrawString("", New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(20, linhaquantidadetotal, 300, Me.Font.Height), sf)
            ' SubItems(4) is the quantity and SubItems(3) the unit price, printed as "qty X
            ' price".
            e.Graphics.DrawString("    " & FormCaixa.ListView1.Items(Ln).SubItems(4).Text & " X " & FormCaixa.ListView1.Items(Ln).SubItems(3).Text, New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, linhatotal)

            ' sf right-aligns the subtotal inside a rectangle from X 20 to 280, on the same row as
            ' the quantity.
            e.Graphics.DrawString("SUBTOTAL: " & FormCaixa.ListView1.Items(Ln).SubItems(5).Text, New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(20, linhatotal, 260, Me.Font.Height), sf)  ' TOTAL DO  ITEM
            Ln += 1 '//  NO FINAL CONTA UMA LINHA E VOLTA PARA FOR PARA LISTAR LINHA POR LINHA ATRÁS DOS DADOS NECESSÁRIO VINDO O BANCO DE DADOS
            X += 1 '//  NO FINAL CONTA UMA LINHA E VOLTA PARA FOR PARA LISTAR LINHA POR LINHA ATRÁS DOS DADOST

            ' The next item starts 15 below this item's second row.
            linhaquantidadetotal = linhatotal + 15  '//  USADO PARA AFASTAR O LINHATOTAL
            linhatotal = linhaquantidadetotal + 10  '//  USADO PARA AFASTAR O SUBTOTAL
        Next
        If CupomSemEspaco(e, linhatotal, 143 + Me.Font.Height, Ln) Then Exit Sub

        '----------------------- TERMINA AS INFORMAÇÕES PREENCHIDAS VINDO DO DATAGRIDVIEW RECUSO DMIN -------------------------------------------------------------------------------------------------------------
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, linhaquantidadetotal) ' imprime uma linha de contorno do produto
        Dim Desconto As Decimal '//VARIÁVEL DO DESCONTO EM DECIMAL
        'CONDIÇÂO DE SE DESCONTO FOR 00 ENTÃO SOMENTE IMPRIME O TOTAL A PAGAR, CASO CONTRÁRIO IMPÃ•E TBEM O VALOR TOTAL E TOTAL-DESCONTO

        Desconto = CDec(vldesconto.Text)
        Desconto = CDec(Desconto.ToString("C"))
        valorformatado = CDec(txtvalor.Text) '//  FORMATANDO PARA MOEDA
        valorformatado = valorformatado.ToString("C")
        ' The full total is the discount added back onto the amount due. With 10,00 off and 90,00
        ' due, VALOR TOTAL shows 100,00.
        totalSoma = Desconto + valorformatado
        totalSoma = totalSoma.ToString("C")
        ' The test compares text. Only the exact string "R$0,00" skips the two extra rows, and
        ' when they print, every later row moves down by 30.
        If Not vldesconto.Text = "R$0,00" Then
            '------------------------------------------------ IMPRIMINDO CAMPO TOTAL GERAL ----------------------------------------------------------------------
            e.Graphics.DrawString("VALOR TOTAL: " & totalSoma.ToString("C"), New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold), Brushes.Black, 10, linhatotal)
            linhatotal = linhatotal + 15
            '------------------------------------------------ IMPRIMINDO CAMPO DESCONTO ----------------------------------------------------------------------
            e.Graphics.DrawString("DESCONTO: " & Desconto.ToString("C"), New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Bold), Brushes.Black, 10, linhatotal)
            linhatotal = linhatotal + 15
            '------------------------------------------------ IMPRIMINDO CAMPO TOTAL A PAGAR ----------------------------------------------------------------------
        Else
        End If


        ' The label sits at the left edge and the value on the next line is right-aligned on the
        ' same Y, so both share one row.
        e.Graphics.DrawString("VALOR TOTAL A PAGAR", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 10, linhatotal) 'TOTAL
        e.Graphics.DrawString(txtvalor.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, linhatotal, 260, Me.Font.Height), sf)
        linhatotal = linhatotal + 15

        '------------------------------------------------ IMPRIMINDO CAMPO VALOR PAGO RECEBIDO ------------------------------------------------------------------------------------   

        e.Graphics.DrawString("VALOR PAGO RECEBIDO", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 10, linhatotal) 'RECEBIDO
        e.Graphics.DrawString(txtrecebido.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, linhatotal, 260, Me.Font.Height), sf)
        linhatotal = linhatotal + 15

        ' TROCO is centred with sf2, not right-aligned like the amounts above it.
        e.Graphics.DrawString("TROCO " & txttroco.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, linhatotal, 260, Me.Font.Height), sf2) 'TOTAL DE VENDA
        linhatotal = linhatotal + 15


        '----------------------- AQUI INFORMAÇÕES DO DADOS DO BANCO DE DADOS -------------------------------------------------------------------------------------------------------------
        e.Graphics.DrawString("VENDA ID Cod: " & VendaId.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 10, linhatotal) ' TOTAL DE ITENS
        linhatotal = linhatotal + 13
        ' X - 1 equals the number of items printed in the loop, and it is 0 when the list is
        ' empty.
        e.Graphics.DrawString("TOTAL DE ITENS " & (X - 1), New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 10, linhatotal) ' TOTAL DE ITENS
        linhatotal = linhatotal + 13
        e.Graphics.DrawString("FORMA DE PAGAMENTO: " & txtformapagamento.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 10, linhatotal)
        linhatotal = linhatotal + 8

        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 10, linhatotal) ' imprime uma linha de contorno do produto

        linhatotal = linhatotal + 8
        e.Graphics.DrawString("- - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 10, linhatotal)
        linhatotal = linhatotal + 13
        e.Graphics.DrawString("Operador(a): " & txtoperador.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 10, linhatotal) ' VENDEDOR
        linhatotal = linhatotal + 13
        ' Now is rendered in the current culture's date and time format.
        e.Graphics.DrawString("DATA/HORA " & Now & " - PDV: " & ncaixa.Text, New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 10, linhatotal)
        linhatotal = linhatotal + 13
        e.Graphics.DrawString("- - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 10, linhatotal)

        '----------------------- TERMINA AS INFORMAÇÕES DO DADOS DO BANCO DE DADOS -------------------------------------------------------------------------------------------------------------    
        proximoItemCupom = 0

        idcaixa.Focus()  '// FOCO VOLTAR PARA WRITE
    End Sub

    '----------------------- INICIA PROCEDIMENTO APÓS ENTER NO CÓDIGO DE BARRAS E PRECO -------------------------------------------------------------------------------------------------------------    
    Private Sub idcaixa_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles idcaixa.KeyDown
        ' Enter on idcaixa commits the sale. For each item in this form's ListView1, the code
        ' looks up the product by barcode, adds the quantity to the sold count, subtracts it from
        ' stock, and writes both back. It then clears this form and resets FormCaixa for the next
        ' sale.
        If e.KeyCode = Keys.Enter Then

            Dim ln As Integer
            Dim idproduto As Integer
            Dim quantidadevendida As Integer
            Dim quantidadeestoque As Integer

            ' ln indexes ListView1.Items in step with the For Each and must advance once per pass.
            ln = "0"


            For Each Item As ListViewItem In ListView1.Items '//FOR PARA ITERAÇÃO DA LISTVIEW COMPLETA
                ' SubItems(0) converts to Integer implicitly. Text that is not numeric throws
                ' here, outside both Try blocks.
                idproduto = ListView1.Items(ln).SubItems(0).Text

                ' Each item gets its own connection, which the Using disposes at the end of the
                ' pass.
                Dim localizado As Boolean = False
                Using conn As OleDbConnection = mdl.GetConnection
                    Try
                        conn.Open() '//  ABRE CONEXAO
                        Dim strsql As String = "SELECT * from Trecebermercadorias WHERE codbarras LIKE @codbarras" '// CONSULTA FEITA A TABELA
                        Dim com As New OleDbCommand(strsql, conn) '// COMANDO DE CONSULTA DE SQL PASSANDO A STRING SQL E A CONEXAO DE UNIÃO DE DADOS
                        ' With % on both sides, LIKE matches any barcode that contains the text.
                        ' When several rows match, only Rows(0) is used below, and
                        ' CodigoExatoPrimeiro puts an exact match first, as the till did.
                        com.Parameters.AddWithValue("@codbarras", "%" & ListView1.Items(ln).SubItems(1).Text & "%")
                        Dim da As New System.Data.OleDb.OleDbDataAdapter(com) '// REALIZA A UNIÃO COM O LOAD PORÉM PRECISAMOS ARMAZERA EM UMA DATA TABLE, PARTIMOS DO PRINCIPIO QUE É A UNIÃO NA VARIÁVEL 
                        Dim dt As New DataTable '// VARIÁVEL DO TIPO DATATABLE 
                        da.Fill(dt) '// DESPEJANDO TODA UNIÃO DE DADOS DEPOIS DE TRABALHADO PARA VARIÁVEL JÁ EM FORMA DE TABELA
                        CodigoExatoPrimeiro(dt, ListView1.Items(ln).SubItems(1).Text)
                        ' The counts are read back from the grid by column position. Cells(11) and
                        ' Cells(12) depend on the column order that SELECT * returns from
                        ' Trecebermercadorias.
                        TrecebermercadoriasDataGridView.DataSource = dt '// FONTE DE DADOS DESTA SELECT PARA O DB GRID

                        'here we make the count 
                        'must be selected from the trecebermercadorias the field quantdadeestoque and sumtracted the qty sold give in the listview1
                        quantidadeestoque = TrecebermercadoriasDataGridView.Rows(0).Cells(12).Value '//Retira o valor da tabela 
                        quantidadevendida = TrecebermercadoriasDataGridView.Rows(0).Cells(11).Value
                        ' With 5 sold, 20 in stock and 3 on this item, the sold count becomes 8
                        ' and stock becomes 17.
                        quantidadevendida = quantidadevendida + ListView1.Items(ln).SubItems(4).Text
                        quantidadeestoque = quantidadeestoque - ListView1.Items(ln).SubItems(4).Text '//Pega o numero total de entrada somando com o valor que esta explodindo a quantidade em estoque
                        localizado = True


                    Catch ex As Exception
                        ' When no row matches, Rows(0) throws and the message is shown here.
                        MsgBox("Produto Não Localizado!", MsgBoxStyle.Information, "Contoso Sistema de Gerenciamento")
                    Finally


                        If localizado Then
                            Try
                                ' Rows are written back by idproduto, the value from SubItems(0),
                                ' while the lookup above used the barcode from SubItems(1).
                                Dim strupdatevendido As String = "update Trecebermercadorias set quantidadevendida=@calcvendida, quantdadeestoque=@calcestoque where idproduto=@idproduto"
                                Dim com6 As New OleDbCommand(strupdatevendido, conn)
                                ' OleDb binds parameters by position, not by name, so these three
                                ' AddWithValue calls must stay in the same order as the placeholders
                                ' in the SQL.
                                com6.Parameters.AddWithValue("@calcvendida", quantidadevendida)
                                com6.Parameters.AddWithValue("@calcestoque", quantidadeestoque)
                                com6.Parameters.AddWithValue("@idproduto", idproduto)
                                ' Both counts are written by a single statement, so sold and stock are
                                ' always updated together for the row.
                                com6.ExecuteNonQuery()

                            Catch ex As Exception
                                MsgBox("Erro ao atualizar o estoque do produto " & idproduto & ": " & ex.Message, MsgBoxStyle.Critical, "Contoso Sistema de Gerenciamento")
                            Finally
                            End Try
                        End If

                        conn.Close()
                    End Try
                End Using
                ' ln moves to the next item only after the connection for this one is disposed.
                ln += 1 '//  NO FINAL CONTA UMA LINHA E VOLTA PARA FOR PARA LISTAR LINHA POR LINHA ATRÁS DOS DADOS NECESSÁRIO VINDO O BANCO DE DADOS
            Next


            'limpar os field para nova entrada de produtos
            txtvalor1.Text = "" 'limpar fecho de venda 2 
            ' These fields feed the receipt layouts, so they are cleared only after the stock
            ' update loop has finished.
            txtvalor.Text = ""
            txtrecebido.Text = ""
            txttroco.Text = ""
            Refresh()  '// REFRESH DO FORM APÓS A GRAVAÇÃO
            ' The lines after Close still run in this handler. They reset FormCaixa for the next
            ' sale.
            Close() ' FECHAR FORM
            lbltroco.Text = ""

            FormCaixa.ListView1.MultiSelect = False  ' AQUI FAZ COM APENAS 1 LINHA SELECIONE - USADO PQ TAVA DESCONTANDO TODAS AS LINHAS A PARTIR DA SELECIONADA E NÃO DESCONTA O ITEM SELECIONADO
            FormCaixa.ListView1.FullRowSelect = True  ' SELECIONA COMPLETAMENTE O GRID
            Call FormCaixa.ListView1.Select()
            ' The item list is cleared before recalcular is called.
            Call FormCaixa.ListView1.Items.Clear()

            Call FormCaixa.recalcular()   '// CHAMA SERVIÇO DE RECALCULAR PREÇO PARA POSSÍVEL DESCONTO NA QUANTIDADE DO PRODUTO

            FormCaixa.nomedoproduto.Text = ""
            FormCaixa.precounitario.Text = ""
            FormCaixa.subtotal.Text = ""
            FormCaixa.valortotal.Text = ""
            FormCaixa.codigodoproduto.Text = ""
            FormCaixa.quantidade.Text = ""
            FormCaixa.taxa.Text = ""
            FormCaixa.desconto.Text = ""
            Call FormCaixa.ListBox1.Select() ' SELECIONAR ITEM
            ' somado is reset to "0" and hidden, so the next sale starts from zero.
            FormCaixa.somado.Text = "0"
            FormCaixa.somado.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Draws the 80 mm thermal receipt. It has the same header and item rows as the laser layout,
    ''' but no discount block, and it adds an instalment line.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage

        FormCaixa.reimpressao.Text = "PrintDocument2.Print()" '// MÉTODO DE PARA CHAMADA DE IMPRESSÃO EM MODO CUPOM FISCAL, INPRESSORAS TÉRMICAS (80 mm)
        PrintDocument1.DefaultPageSettings.Landscape = False '//ORIENTAÇÃO DE PÁGINA, EXIBE NA VERTICAL

        '----------------------- DECLARANDO VARIÁVEIS LOCAIS --------------------------------------------------------------
        Dim Ln As Integer '//CONTADOR DE ITENS NO FOR
        Dim X As Integer '//CONTADOR DE ITENS NO FOR
        ' Each item takes 35 units of height. Item 1 prints at 155/170, item 2 at 190/205, and
        ' item 3 at 225/240.
        Dim y As Integer = 155 '//POSIÇÃO Y DO GRAPHICS
        Dim y2 As Integer = 170 '//POSIÇÃO Y DO GRAPHICS
        '----------------------- FINAL DAS DECLARAÇÕES --------------------------------------------------------------------

        X = "001" '//  CONTADOR DE ITENS LISTADOS NO DATAGRID

        Ln = "0" '//LOOP QUE CONTA A LINHA DE ITEM
        Ln = proximoItemCupom
        X = proximoItemCupom + 1

        '----------------------- INICIO STRING DE FORMATAÇÃO DE MOEDA PARA PRECO DA --------------------------------------------------------------------
        Dim sf As New StringFormat '//  Instancia o StringFormat para desconto
        sf.Alignment = StringAlignment.Far '//  Alinhar o texto a direita do StringFormat
        Dim sf2 As New StringFormat
        sf2.Alignment = StringAlignment.Center
        ' Mono clips text in a layout rectangle on the printer page to a wrongly scaled rectangle,
        ' so nothing would print; unclipped, the text lands where .NET draws it.
        sf.FormatFlags = StringFormatFlags.NoClip
        sf2.FormatFlags = StringFormatFlags.NoClip
        '----------------------- FINAL DA STRING FORMATADA --------------------------------------------------------------------

        '----------------------- FORMATANDO CAMPO NOMES --------------------------------------------------------------------
        e.Graphics.DrawString(StrConv(FormCaixa.txtendereco.Text, VbStrConv.Uppercase, 0), New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 15)
        '----------------------- FINAL DA FORMATAÇÃO -------------------------------------------------------------------------------------------------------------
        '----------------------- FORMATANDO CAMPO ENDEREÇO --------------------------------------------------------------------
        e.Graphics.DrawString(StrConv(FormCaixa.EnderecoLabel1.Text, VbStrConv.Uppercase, 0), New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, 30)
        '----------------------- FINAL DA FORMATAÇÃO -------------------------------------------------------------------------------------------------------------

        '----------------------- TELEFONES --------------------------------------------------------------------
        e.Graphics.DrawString(StrConv(FormCaixa.MaskedTextBox1.Text, VbStrConv.Uppercase, 0), New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 42)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 65)

        Dim X1 As Single = 140  '// POSIÇÃO X DO DOCUMENTO AUXILIAR
        Dim Y1 As Single = 80   '// POSIÇÃO Y DO DOCUMENTO AUXILIAR
        Dim XT As Single = 270  '// POSIÇÃO X DO SERI NO CUPOM
        '----------------------- AQUI INFORMAÇÕES IMPORTANTE MAIS CABEÇALHO DO CUPOM FISCAL -------------------------------------------------------------------------------------------------------------

        e.Graphics.DrawString("DOCUMENTO AUXILIAR", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, X1, 80, sf2)
        e.Graphics.DrawString("NOTA DE COMPRA", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, X1, 95, sf2)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 110)
        e.Graphics.DrawString("ITEM  CODIGO         DESCRICAO                       VL ITEM" & vbLf & "    QTD.   UN. VL UNIT.                                     SUBTOTAL", New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, 125)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 140) ' linha de separação

        '----------------------- AQUI FOR LOOP PARA LISTVIEW IMPRIMIR TODOS OS ITENS SELECIONADOS OU ALTERADOS -------------------------------------------------------------------------------------------------------------
        For Each Item As ListViewItem In FormCaixa.ListView1.Items '//FOR PARA ITERAÇÃO DA LISTVIEW COMPLETA
            If Item.Index < proximoItemCupom Then Continue For
            If CupomSemEspaco(e, y2, Me.Font.Height, Ln) Then Exit Sub

            ' This layout starts item rows at X 20, where the laser layout starts at 10.
            e.Graphics.DrawString(X & "  " & FormCaixa.ListView1.Items(Ln).SubItems(0).Text & "  " & StrConv(FormCaixa.ListView1.Items(Ln).SubItems(2).Text, VbStrConv.Uppercase, 0), New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, y)
            e.Graphics.DrawString("", New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(20, y, 300, Me.Font.Height), sf)
            e.Graphics.DrawString("    " & FormCaixa.ListView1.Items(Ln).SubItems(4).Text & " X " & FormCaixa.ListView1.Items(Ln).SubItems(3).Text, New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, y2)
            e.Graphics.DrawString("SUBTOTAL: " & FormCaixa.ListView1.Items(Ln).SubItems(5).Text, New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(20, y2, 260, Me.Font.Height), sf)
            Ln += 1
            X += 1

            ' The next item starts 20 below this item's second row.
            y = y2 + 20
            y2 = y + 15
        Next
        If CupomSemEspaco(e, y2, 168 + Me.Font.Height, Ln) Then Exit Sub
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, y) ' linha de separação
        e.Graphics.DrawString("VALOR TOTAL A PAGAR", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        ' The amount due is right-aligned on the same row as its label.
        e.Graphics.DrawString(txtvalor.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, y2, 260, Me.Font.Height), sf)
        y2 = y2 + 15
        e.Graphics.DrawString("VALOR PAGO RECEBIDO", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        e.Graphics.DrawString(txtrecebido.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, y2, 260, Me.Font.Height), sf)
        y2 = y2 + 20
        ' Change is printed as fixed text here, and txttroco is not read in this layout.
        e.Graphics.DrawString("TROCO: R$ 0,00", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, y2, 260, Me.Font.Height), sf2)
        y2 = y2 + 20
        e.Graphics.DrawString("VENDA ID Cod: " & VendaId.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        y2 = y2 + 15


        e.Graphics.DrawString("TOTAL DE ITENS " & (X - 1), New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        y2 = y2 + 15

        e.Graphics.DrawString("FORMA DE PAGAMENTO: " & txtformapagamento.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        y2 = y2 + 15
        ' Counts below 10 get a leading zero, so "3" prints as "03" and "12" prints unchanged.
        ' parcelas.TextBox1 must hold numeric text or CDbl throws.
        If CDbl(parcelas.TextBox1.Text) < 10 Then

            e.Graphics.DrawString("FINANCIAMENTO EM 0" & parcelas.TextBox1.Text & " X R$ " & ValorTextBox1.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        Else
            e.Graphics.DrawString("FINANCIAMENTO EM " & parcelas.TextBox1.Text & " X R$ " & ValorTextBox1.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        End If
        y2 = y2 + 15


        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, y2) ' linha de separação


        ' Together with the 15 added above, the short separator sits 23 below the instalment line.
        y2 = y2 + 8
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        y2 = y2 + 15
        e.Graphics.DrawString("Operador(a): " & txtoperador.Text, New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        y2 = y2 + 15
        ' Now is rendered in the current culture's date and time format, followed by the register
        ' number in ncaixa.
        e.Graphics.DrawString("DATA/HORA " & Now & " - PDV: " & ncaixa.Text, New System.Drawing.Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, y2)
        y2 = y2 + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New System.Drawing.Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, y2)
        '----------------------- TERMINA AS INFORMAÇÕES DO DADOS DO BANCO DE DADOS -------------------------------------------------------------------------------------------------------------
        proximoItemCupom = 0

        idcaixa.Focus() '//  FOCO USUARIO MAIS LEITOR

    End Sub

End Class
