' Draws a purchase receipt for a sale finished on a split payment and handles one click on the
' change box. Two PrintPage handlers lay out the same receipt: a header from FormCaixa, one
' two-line entry per row of FormCaixa.ListView1, then totals, payment lines, the operator and the
' time. They differ only in the payment label, the financing line and which parcelasComp form
' supplies the cash amount. Both read controls of this form and of FormCaixa as they stand when
' printing runs, so those controls must hold parsable numbers by then. Everything is drawn on a
' single page, since HasMorePages is never set.
Imports System.Data.oledb
Imports System.Drawing.Printing
Partial Public Class fecharVenda2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receipt for the credit plus cash split; the cash part comes from parcelasComp.TextBox3 and
    ''' the financing line shows the installment count from ParcelasTextBox.
    ''' </summary>
    Private Sub PrintDocument4_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument4.PrintPage
        ' Writes a fixed marker string into FormCaixa.reimpressao each time this page is drawn;
        ' the string is stored as given.
        FormCaixa.reimpressao.Text = "PrintDocument2.Print()"

        ' This sets the document's default settings from inside the page handler, so it applies to
        ' the document's settings from here on.
        PrintDocument4.DefaultPageSettings.Landscape = False 'Page layout landscape true or false
        Dim Valor As Decimal
        Dim Recebido As Decimal
        Dim PQuant As Integer
        ' Y is the top of an item's first line and Y2 the top of its second line; the loop moves
        ' both down by 35 for each item.
        Dim Y As Integer = 155 'Rectangle vertical position
        Dim Y2 As Integer = 170 'String vertical position
        Dim X2 As Integer = 20 'String horizontarl position
        Dim I As Integer, x4 As ListViewItem

        ' With implicit conversion the string "001" becomes the integer 1, so item numbers print
        ' as 1, 2, 3 and not zero-padded.
        PQuant = "001"
        I = "0"
        Dim format2 As New StringFormat
        Dim format3 As New StringFormat

        ' format2 right-aligns text inside a rectangle, so with X2 = 20 and width 260 the amounts
        ' end at x = 280.
        format2.Alignment = StringAlignment.Far
        ' format3 centers text on the given x, or inside the given rectangle when one is passed.
        format3.Alignment = StringAlignment.Center


        'LADO ESQUERDO CABEÇALHO FATURAR NA
        e.Graphics.DrawString(StrConv(FormCaixa.txtendereco.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, X2, 15)
        e.Graphics.DrawString(StrConv(FormCaixa.EnderecoLabel1.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, X2, 30)
        e.Graphics.DrawString(StrConv(FormCaixa.MaskedTextBox1.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, X2, 42)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, X2, 65)
        
        ' StringX = 140 is the center point of the two centered title lines below.
        Dim StringX = 140.0 'COLUNA ALTURA Recebido
        Dim StringY = 80.0 'LINHA ALTURA Recebido
        Dim stringX2 = 270.0 'COLUNA ALTURA SAIDA RECEBIDO
        e.Graphics.DrawString("DOCUMENTO AUXILIAR", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, StringX, 80, format3)
        e.Graphics.DrawString("NOTA DE COMPRA", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, StringX, 95, format3)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 110)
        ' The column header is one string with a line break, so it prints as two lines matching
        ' the two lines each item takes.
        e.Graphics.DrawString("ITEM" & "  " & "CODIGO" & "         " & "DESCRICAO" & "                       " & "VL ITEM" & vbCrLf & "    QTD." & "   " & "UN." & " " & "VL UNIT." & "                                     " & "SUBTOTAL", New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, X2, 125)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, X2, 140)

        ' The loop body reads rows by index I, not through x4; both move one row per pass, so they
        ' always refer to the same item.
        For Each x4 In FormCaixa.ListView1.Items
            ' First item line: running number, subitem 0 and subitem 2 uppercased. A row with
            ' fewer than six subitems makes the Item calls in this pass fail.
            e.Graphics.DrawString(PQuant & "  " & FormCaixa.ListView1.Items(I).SubItems.Item(0).Text &
            "  " & StrConv(FormCaixa.ListView1.Items(I).SubItems.Item(2).Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, X2, Y)
            e.Graphics.DrawString("", New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y, 300, Me.Font.Height), format2)
            ' Second item line joins subitem 4 and subitem 3 with " X " and is drawn at Y2, 15
            ' below the first line.
            e.Graphics.DrawString("    " & FormCaixa.ListView1.Items(I).SubItems.Item(4).Text & " X " & FormCaixa.ListView1.Items(I).SubItems.Item(3).Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, X2, Y2)
            ' The subtotal from subitem 5 is right-aligned on the same line as the quantity text.
            e.Graphics.DrawString("SUBTOTAL: " & FormCaixa.ListView1.Items(I).SubItems.Item(5).Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y2, 260, Me.Font.Height), format2)
            I += 1
            PQuant += 1
            ' Worked spacing: the first item sits at Y 155 and Y2 170, then Y becomes 190 and Y2
            ' 205; after n items Y = 155 + 35n and Y2 = 170 + 35n.
            Y = Y2 + 20
            Y2 = Y + 15

        Next

        ' With an empty list this separator lands at 155 and the total at 170, right under the
        ' column header.
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, Y)
        e.Graphics.DrawString("VALOR TOTAL A PAGAR", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        ' The total is printed as the text of txtvalor, with no reformatting.
        e.Graphics.DrawString(Me.txtvalor.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y2, 260, Me.Font.Height), format2)

        Y2 = Y2 + 15
        e.Graphics.DrawString("VALOR PAGO RECEBIDO", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        e.Graphics.DrawString(txtrecebido.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y2, 260, Me.Font.Height), format2)
        Y2 = Y2 + 20

        ' The change line is fixed text, centered in the 20 to 280 band.
        e.Graphics.DrawString("TROCO: R$ 0,00", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y2, 260, Me.Font.Height), format3)
        Y2 = Y2 + 20

        e.Graphics.DrawString("VENDA ID Cod: " & VendaId.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15

        ' PQuant started at 1 and grew once per item, so PQuant - 1 is the number of items
        ' printed.
        e.Graphics.DrawString("TOTAL DE ITENS " & CStr(PQuant - 1), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15

        e.Graphics.DrawString("FORMA DE PAGAMENTO: " & "Crédito / Dinheiro", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15


        ' CDec throws InvalidCastException when ValorTextBox1 does not hold a number, which stops
        ' this page partway.
        Valor = CDec(Me.ValorTextBox1.Text)
        ' The value is formatted as currency and parsed back, then formatted with "C" again when
        ' drawn, so the printed amount follows the current culture's currency format.
        Valor = CDec(Valor.ToString("C"))


        ' The text is converted to a number for the comparison; counts below 10 get a leading
        ' zero, so "3" prints "03 X" while "12" prints "12 X".
        If ParcelasTextBox.Text < 10 Then
            e.Graphics.DrawString("FINANCIAMENTO EM 0" & ParcelasTextBox.Text & " X " & Valor.ToString("C"), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Else
            e.Graphics.DrawString("FINANCIAMENTO EM " & ParcelasTextBox.Text & " X " & Valor.ToString("C"), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        End If

        Y2 = Y2 + 15
        ' The cash amount is read from parcelasComp's TextBox3, and the same parse rules as for
        ' Valor apply.
        Recebido = CDec(parcelasComp.TextBox3.Text)

        Recebido = CDec(Recebido.ToString("C"))
        e.Graphics.DrawString("DINHEIRO: " & Recebido.ToString("C"), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)

        Y2 = Y2 + 15
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, X2, Y2)
        ' Each block below moves Y2 down by its own fixed step of 8, 15 or 20 before the next line
        ' is drawn.
        Y2 = Y2 + 8
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15
        e.Graphics.DrawString("Operador(a): " & txtoperador.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15
        ' Now is joined as text, so the date and time use the current culture's default format.
        e.Graphics.DrawString("DATA/HORA " & Now & " - PDV: " & ncaixa.Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)

        ' After drawing, focus goes back to idcaixa on this form.
        idcaixa.Focus()
    End Sub
    ''' <summary>
    ''' Receipt for the debit plus cash split: the same layout as the credit version, with the cash
    ''' part read from parcelasComp1 and a financing line without an installment count.
    ''' </summary>
    Private Sub PrintDocument5_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument5.PrintPage
        ' Writes a fixed marker string into FormCaixa.reimpressao; this differs from the credit
        ' handler only in the text.
        FormCaixa.reimpressao.Text = "PrintDocument3.Print()"

        PrintDocument5.DefaultPageSettings.Landscape = False 'Page layout landscape true or false
        Dim Valor As Decimal
        Dim Recebido As Decimal
        Dim PQuant As Integer
        ' The same spacing as the credit receipt: each item takes 35 units, starting at Y 155 and
        ' Y2 170.
        Dim Y As Integer = 155 'Rectangle vertical position
        Dim Y2 As Integer = 170 'String vertical position
        Dim X2 As Integer = 20 'String horizontarl position
        Dim I As Integer, x4 As ListViewItem

        ' Implicit conversion turns "001" into 1, so item numbering starts at 1.
        PQuant = "001"
        I = "0"
        Dim format2 As New StringFormat
        Dim format3 As New StringFormat

        format2.Alignment = StringAlignment.Far
        format3.Alignment = StringAlignment.Center


        'LADO ESQUERDO CABEÇALHO FATURAR NA
        e.Graphics.DrawString(StrConv(FormCaixa.txtendereco.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, X2, 15)
        e.Graphics.DrawString(StrConv(FormCaixa.EnderecoLabel1.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, X2, 30)
        e.Graphics.DrawString(StrConv(FormCaixa.MaskedTextBox1.Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, X2, 42)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, X2, 65)


        Dim StringX = 140.0 'COLUNA ALTURA Recebido
        Dim StringY = 80.0 'LINHA ALTURA Recebido
        Dim stringX2 = 270.0 'COLUNA ALTURA SAIDA RECEBIDO
        e.Graphics.DrawString("DOCUMENTO AUXILIAR", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, StringX, 80, format3)
        e.Graphics.DrawString("NOTA DE COMPRA", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, StringX, 95, format3)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 110)
        e.Graphics.DrawString("ITEM" & "  " & "CODIGO" & "         " & "DESCRICAO" & "                       " & "VL ITEM" & vbCrLf & "    QTD." & "   " & "UN." & " " & "VL UNIT." & "                                     " & "SUBTOTAL", New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, X2, 125)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, X2, 140)

        For Each x4 In FormCaixa.ListView1.Items
            e.Graphics.DrawString(PQuant & "  " & FormCaixa.ListView1.Items(I).SubItems.Item(0).Text &
            "  " & StrConv(FormCaixa.ListView1.Items(I).SubItems.Item(2).Text, VbStrConv.Uppercase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, X2, Y)
            e.Graphics.DrawString("", New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y, 300, Me.Font.Height), format2)
            e.Graphics.DrawString("    " & FormCaixa.ListView1.Items(I).SubItems.Item(4).Text & " X " & FormCaixa.ListView1.Items(I).SubItems.Item(3).Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, X2, Y2)
            e.Graphics.DrawString("SUBTOTAL: " & FormCaixa.ListView1.Items(I).SubItems.Item(5).Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y2, 260, Me.Font.Height), format2)
            I += 1
            PQuant += 1
            Y = Y2 + 20
            Y2 = Y + 15

        Next

        ' Totals start where the loop left Y and Y2, so they follow the last item directly.
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, Y)
        e.Graphics.DrawString("VALOR TOTAL A PAGAR", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        e.Graphics.DrawString(Me.txtvalor.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y2, 260, Me.Font.Height), format2)

        Y2 = Y2 + 15
        e.Graphics.DrawString("VALOR PAGO RECEBIDO", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        e.Graphics.DrawString(txtrecebido.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y2, 260, Me.Font.Height), format2)
        Y2 = Y2 + 20

        ' The change line is constant text here as well.
        e.Graphics.DrawString("TROCO: R$ 0,00", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(X2, Y2, 260, Me.Font.Height), format3)
        Y2 = Y2 + 20

        e.Graphics.DrawString("VENDA ID Cod: " & VendaId.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15

        ' PQuant - 1 equals the number of rows printed.
        e.Graphics.DrawString("TOTAL DE ITENS " & CStr(PQuant - 1), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15

        ' Only the payment label and the lines after it differ from the credit receipt.
        e.Graphics.DrawString("FORMA DE PAGAMENTO: " & "Débito / Dinheiro", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15

        ' A non-numeric ValorTextBox1 makes CDec throw and stops the page at this point.
        Valor = CDec(Me.ValorTextBox1.Text)
        Valor = CDec(Valor.ToString("C"))

        ' The financing line shows only the amount, with no installment count, unlike the credit
        ' receipt.
        e.Graphics.DrawString("FINANCIAMENTO DE " & Valor.ToString("C"), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)

        Y2 = Y2 + 15
        ' The cash amount comes from parcelasComp1 instead of parcelasComp.
        Recebido = CDec(parcelasComp1.TextBox3.Text)

        Recebido = CDec(Recebido.ToString("C"))
        e.Graphics.DrawString("DINHEIRO: " & Recebido.ToString("C"), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)

        Y2 = Y2 + 15
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, X2, Y2)
        Y2 = Y2 + 8
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15
        e.Graphics.DrawString("Operador(a): " & txtoperador.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15
        ' Operator, time and the PDV number from ncaixa close the receipt, as in the credit
        ' version.
        e.Graphics.DrawString("DATA/HORA " & Now & " - PDV: " & ncaixa.Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, Y2)
        Y2 = Y2 + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, Y2)

        ' Focus is returned to idcaixa once the page is drawn.
        idcaixa.Focus()
    End Sub

    ''' <summary>
    ''' Clicking the change box leads the user back to the received amount when it is still empty,
    ''' and otherwise moves focus to idcaixa.
    ''' </summary>
    Private Sub txttroco_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txttroco.Click
        ' Only an exactly empty string counts as missing here; text that is only spaces goes to
        ' the Else branch.
        If txtrecebido.Text = "" Then
            txtrecebido.Select()
            txtrecebido.Focus()
        Else
            idcaixa.Focus()

        End If
    End Sub


End Class
