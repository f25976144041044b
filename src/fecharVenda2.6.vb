Partial Class fecharVenda2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the first cart item that the next PrintDocument3 page must draw. PrintPage gets no
    ''' page number, so this field carries the resume point between calls of one job: CupomSemEspaco
    ''' sets it, and the handler puts it back to 0 after the footer.
    ''' </summary>
    Private proximoItemCupom As Integer

    ''' <summary>
    ''' When rows of the given height from linha on would pass the page's bottom margin, and this page
    ''' already holds items, asks for another page that resumes at item. Mono draws on the printer page
    ''' in points (1/72 inch) where .NET draws in hundredths of an inch, the unit of MarginBounds.
    ''' </summary>
    Private Function CupomSemEspaco(e As System.Drawing.Printing.PrintPageEventArgs, linha As Integer, altura As Integer, item As Integer) As Boolean
        ' MarginBounds.Bottom is the y of the bottom margin. Under Mono it is scaled to points, so
        ' a bottom of 1000 becomes 1000 * 72 / 100 = 720.
        Dim fundo As Single = e.MarginBounds.Bottom
        ' Type.GetType("Mono.Runtime") only finds a type when running on Mono, so elsewhere the
        ' bottom stays in hundredths of an inch.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then fundo = fundo * 72 / 100
        ' The item > proximoItemCupom test keeps at least one row on each page. If a page resumed
        ' at item 7 and row 7 still overflows, then 7 > 7 is false and the row is drawn anyway, so
        ' pages cannot repeat forever with nothing on them. With an empty cart, posicao and
        ' proximoItemCupom are both 0, so the footer check never asks for a new page.
        If linha + altura > fundo AndAlso item > proximoItemCupom Then
            ' The next PrintPage call skips every ListView row whose Index is below this value.
            proximoItemCupom = item
            ' PrintDocument raises PrintPage again after this handler returns with HasMorePages
            ' True.
            e.HasMorePages = True
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Draws the receipt for the cart in FormCaixa.ListView1. When items or totals do not fit on
    ''' the page, HasMorePages is set and the next page resumes at the first undrawn item. The
    ''' header and item rows come from FormCaixa, the totals from this form's text boxes.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        Dim posicao As Integer
        Dim contador As Integer
        FormCaixa.reimpressao.Text = "PrintDocument3.Print()"
        PrintDocument3.DefaultPageSettings.Landscape = False
        'Configurações de posicionamento da impressao
        Dim Linha = 155
        Dim LinhaQtd = 170
        'cabeçalho
        contador = "001"
        ' contador and posicao are Integers, so these strings convert: contador starts at 1 and
        ' prints as 1, 2, 3 without leading zeros, and posicao starts at 0. Later pages resume
        ' from proximoItemCupom.
        posicao = "0"
        ' On a continuation page that resumes at item 7, posicao becomes 7 and contador becomes 8,
        ' so row numbers continue from the earlier page.
        posicao = proximoItemCupom
        contador = proximoItemCupom + 1
        ' numbers right-aligns text inside the rectangle it is drawn in. For example, the
        ' rectangle at x=20 with width 260 puts the right edge at x=280. centro centers text,
        ' either within a rectangle or on a point.
        Dim numbers As New StringFormat()
        numbers.Alignment = StringAlignment.Far
        Dim centro As New StringFormat
        centro.Alignment = StringAlignment.Center
        ' Unclipped for Mono, as in PrintDocument1_PrintPage.
        numbers.FormatFlags = StringFormatFlags.NoClip
        centro.FormatFlags = StringFormatFlags.NoClip
        ' The header comes from FormCaixa's controls, uppercased, at fixed y values 15, 30 and 42.
        ' It is drawn on every page.
        e.Graphics.DrawString(StrConv(FormCaixa.txtendereco.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 15)
        e.Graphics.DrawString(StrConv(FormCaixa.EnderecoLabel1.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, 30)
        e.Graphics.DrawString(StrConv(FormCaixa.MaskedTextBox1.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 42)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 65)
        'nota
        Dim textoX As Single = 140, textoY As Single = 80, toonly As Single = 270
        e.Graphics.DrawString("DOCUMENTO AUXILIAR", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, textoX, 80, centro)
        e.Graphics.DrawString("NOTA DE COMPRA", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, textoX, 95, centro)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 110)
        'titulo produtos
        e.Graphics.DrawString("ITEM  CODIGO         DESCRICAO                       VL ITEM" & vbLf &
                              "    QTD.   UN. VL UNIT.                                     SUBTOTAL", New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, 125)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 140)
        ' Rows are read by posicao, which must advance once per drawn row to stay in step with
        ' the enumeration. Each row needs at least six subitems (indices 0 to
        ' 5), or the indexer throws ArgumentOutOfRangeException.
        For Each lsv As ListViewItem In FormCaixa.ListView1.Items
            ' Rows already drawn on earlier pages are skipped. Because posicao starts at
            ' proximoItemCupom, it equals lsv.Index for every row drawn here.
            If lsv.Index < proximoItemCupom Then Continue For
            ' Checks that the item's second row (top at LinhaQtd, one form-font height tall) still
            ' fits. If it does not, the page ends with posicao as the item to resume at.
            If CupomSemEspaco(e, LinhaQtd, Me.Font.Height, posicao) Then Exit Sub
            'descrição
            e.Graphics.DrawString(contador & "  " & FormCaixa.ListView1.Items(posicao).SubItems(0).Text & "  " & StrConv(FormCaixa.ListView1.Items(posicao).SubItems(2).Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, Linha)
            e.Graphics.DrawString("", New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(20, Linha, 300, Me.Font.Height), numbers)
            'qtd
            e.Graphics.DrawString("    " & FormCaixa.ListView1.Items(posicao).SubItems(4).Text & " X " & FormCaixa.ListView1.Items(posicao).SubItems(3).Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
            'subtotal
            e.Graphics.DrawString("SUBTOTAL: " & FormCaixa.ListView1.Items(posicao).SubItems(5).Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaQtd, 260, Me.Font.Height), numbers)
            posicao += 1
            contador += 1
            Linha = LinhaQtd + 20
            LinhaQtd = Linha + 15
        Next
        ' Reserves the footer's full height: its steps add 15+20+20+15+15+15+15+8+15+15+15 = 168
        ' below LinhaQtd, plus one line for the last dashes. If the footer moves to a new page,
        ' proximoItemCupom equals the item count, the loop skips every row, and the footer is
        ' drawn under the header at 155/170.
        If CupomSemEspaco(e, LinhaQtd, 168 + Me.Font.Height, posicao) Then Exit Sub
        'rodapé
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, Linha)
        e.Graphics.DrawString("VALOR TOTAL A PAGAR", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        e.Graphics.DrawString(txtvalor.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaQtd, 260, Me.Font.Height), numbers)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("VALOR PAGO RECEBIDO", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        e.Graphics.DrawString(txtrecebido.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaQtd, 260, Me.Font.Height), numbers)
        LinhaQtd = LinhaQtd + 20
        e.Graphics.DrawString("TROCO: R$ 0,00", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaQtd, 260, Me.Font.Height), centro)
        LinhaQtd = LinhaQtd + 20
        e.Graphics.DrawString("VENDA ID Cod: " & VendaId.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        ' In VB, - binds tighter than &, so this prints contador - 1. Since contador began at
        ' proximoItemCupom + 1, it is the total count across all pages, for example 6 - 1 = 5 for
        ' five items.
        e.Graphics.DrawString("TOTAL DE ITENS " & contador - 1, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("FORMA DE PAGAMENTO: " & txtformapagamento.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("FINANCIAMENTO DE R$ " & ValorTextBox1.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 8
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("Operador(a): " & txtoperador.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        ' Now is formatted with the current culture and read when the footer page is drawn.
        e.Graphics.DrawString("DATA/HORA " & Now & " - PDV: " & ncaixa.Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        ' The reset lets the next print of PrintDocument3 start from the first item. HasMorePages
        ' is left False on this path, so the job ends here.
        proximoItemCupom = 0
        ' This runs after the last page is drawn and moves input focus to idcaixa.
        idcaixa.Focus()
    End Sub

    Private Sub txtformapagamento_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtformapagamento.TextChanged
        ' Updates Label1 on every edit, including when the text is emptied.
        Label1.Text = "Forma de Pagamento: " & txtformapagamento.Text
    End Sub

    ''' <summary>
    ''' Draws a receipt from this form's own ListView1 on a single page. It never checks the margin
    ''' or sets HasMorePages, so every row and the footer go on this page however long the list is.
    ''' Its columns differ from PrintDocument3's: subitem 1 is the code, and subitem 3 is
    ''' right-aligned on the first row.
    ''' </summary>
    Private Sub PrintDocument11_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument11.PrintPage
        Dim posicao As Integer
        Dim contador As Integer
        PrintDocument11.DefaultPageSettings.Landscape = False
        'Configurações de posicionamento da impressao
        Dim LinhaY = 155
        Dim LinhaQtd = 170
        'cabeçalho
        contador = "001"
        posicao = "0"
        Dim numbers As New StringFormat()
        numbers.Alignment = StringAlignment.Far
        Dim pullRight As New StringFormat
        ' pullRight centers its text. It is used only for the change line.
        pullRight.Alignment = StringAlignment.Center
        e.Graphics.DrawString(StrConv(FormCaixa.txtendereco.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 15)
        e.Graphics.DrawString(StrConv(FormCaixa.EnderecoLabel1.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, 30)
        e.Graphics.DrawString(StrConv(FormCaixa.MaskedTextBox1.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 42)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 65)
        ' These titles are centered by leading spaces rather than by a StringFormat, so their
        ' position depends on the font's space width.
        e.Graphics.DrawString("                             DOCUMENTO AUXILIAR", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 80)
        e.Graphics.DrawString("                               NOTA DE COMPRA", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 95)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 110)
        e.Graphics.DrawString("ITEM  CODIGO         DESCRICAO                           VL UNIT", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 125)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 140)
        ' posicao indexes ListView1.Items in step with the loop from 0. Each row needs six
        ' subitems (0 to 5), or the indexer throws ArgumentOutOfRangeException.
        For Each lsv As ListViewItem In ListView1.Items
            'descrição
            e.Graphics.DrawString(contador & "   " & ListView1.Items(posicao).SubItems(1).Text & "   " & StrConv(ListView1.Items(posicao).SubItems(2).Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaY)
            ' Right-aligned to x = 320 (20 + 300) on the same row as the description.
            e.Graphics.DrawString(ListView1.Items(posicao).SubItems(3).Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaY, 300, Me.Font.Height), numbers)
            'qtd
            e.Graphics.DrawString("Quant.: " & ListView1.Items(posicao).SubItems(4).Text & " X VL UNIT", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
            'subtotal
            e.Graphics.DrawString("SUBTOTAL: " & ListView1.Items(posicao).SubItems(5).Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaQtd, 300, Me.Font.Height), numbers)
            posicao += 1
            contador += 1
            ' Same 35-unit step per item as in PrintDocument3_PrintPage: rows at 155/170, then
            ' 190/205, and so on.
            LinhaY = LinhaQtd + 20
            LinhaQtd = LinhaY + 15
        Next
        'rodapé
        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, LinhaY)
        e.Graphics.DrawString("VALOR TOTAL A PAGAR", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        e.Graphics.DrawString(txtvalor.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaQtd, 300, Me.Font.Height), numbers)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("VALOR PAGO RECEBIDO", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        e.Graphics.DrawString(txtrecebido.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaQtd, 300, Me.Font.Height), numbers)
        LinhaQtd = LinhaQtd + 20
        ' Change from txttroco, centered between x = 20 and x = 320.
        e.Graphics.DrawString("TROCO " & txttroco.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, LinhaQtd, 300, Me.Font.Height), pullRight)
        LinhaQtd = LinhaQtd + 20
        e.Graphics.DrawString("VENDA ID Cod: " & VendaId.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        ' contador started at 1 and gained one per row, so contador - 1 equals
        ' ListView1.Items.Count.
        e.Graphics.DrawString("TOTAL DE ITENS " & contador - 1, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("FORMA DE PAGAMENTO: " & txtformapagamento.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 8
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("Operador(a): " & txtoperador.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("DATA/HORA " & Now & " - PDV: " & ncaixa.Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
        LinhaQtd = LinhaQtd + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, LinhaQtd)
    End Sub
End Class
