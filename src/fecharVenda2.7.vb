' Closes a sale at the till: it prints the customer receipt and keeps the tvendas grid loaded with
' the last sale selected. Two PrintPage handlers draw the same receipt from the ListView1 items
' and this form's payment fields, with the store header taken from FormCaixa; they differ only in
' the financing line. organiza loads tvendas, and on any error it calls cadastra1, which inserts a
' placeholder sale dated 01/01/1901 and reloads through organizaOutro, whose recargaFalhou flag
' ends the insert-and-reload cycle after a second failed load. deletaLinha removes those
' placeholder rows, and the volta routines write "-1" into a field on another form, clear
' txtrecebido and put focus back there for a new amount.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class fecharVenda2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only while organizaOutro runs its own retry through cadastra1. A nested organizaOutro
    ''' that finds it set gives up instead of inserting again, so a database that keeps failing
    ''' cannot make the calls recurse without end.
    ''' </summary>
    Private recargaFalhou As Boolean

    ''' <summary>
    ''' Draws the receipt with the instalment line, all on one page because e.HasMorePages is never
    ''' set. Text starts at x 20, the header sits at fixed y values from 15 to 140, and item rows
    ''' begin at y 155.
    ''' </summary>
    Private Sub PrintDocument22_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument22.PrintPage

        PrintDocument22.DefaultPageSettings.Landscape = False
        Dim topMargin As Integer = 155 'tamanho da margem topo (eixo y)
        Dim yPos As Integer = 170 'posição yposição pag + margem
        ' The string "001" converts to the integer 1, so item numbers print as 1, 2, 3 with no
        ' leading zeros. After the loop totPos is one past the item count.
        Dim totPos As Integer = "001"
        ' Linhas já impressas
        Dim count As Integer = "0"

        ' Used with a 300-wide box starting at x 20, so right-aligned values end at x 320.
        Dim rightStyle As New StringFormat

        rightStyle.Alignment = StringAlignment.Far
        ' Estilo para texto centralizado
        Dim centerStyle As New StringFormat
        centerStyle.Alignment = StringAlignment.Center

        e.Graphics.DrawString(Strings.StrConv( _
                                  FormCaixa.txtendereco.Text, vbUpperCase), New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 15)
        e.Graphics.DrawString(Strings.StrConv( _
                                  FormCaixa.EnderecoLabel1.Text, vbUpperCase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, 30)
        e.Graphics.DrawString(Strings.StrConv( _
                                  FormCaixa.MaskedTextBox1.Text, vbUpperCase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 42)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 65)
        e.Graphics.DrawString("                             " & "DOCUMENTO AUXILIAR", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 80)
        e.Graphics.DrawString("                               " & "NOTA DE COMPRA", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 95)

        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 110)
        e.Graphics.DrawString("ITEM  CODIGO         DESCRICAO                           VL UNIT", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 125)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 140)

        ' Each item takes two rows: the first, at topMargin, holds the item number, code (subitem
        ' 1), upper-cased description (subitem 2) and unit price (subitem 3). The second, at yPos,
        ' holds the quantity (subitem 4) and subtotal (subitem 5). Items are read by index count,
        ' which follows the loop position, so every ListView row needs at least six subitems.
        For Each eachitem As ListViewItem In ListView1.Items
            e.Graphics.DrawString(totPos & "   " & ListView1.Items(count).SubItems(1).Text & "   " & Strings.StrConv(ListView1.Items(count).SubItems(2).Text, vbUpperCase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, topMargin)
            ' The box height is the form's own Font.Height, not the height of the 8-point print
            ' font.
            e.Graphics.DrawString(ListView1.Items(count).SubItems(3).Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, topMargin, 300, Font.Height), rightStyle)
            e.Graphics.DrawString("Quant.: " & ListView1.Items(count).SubItems(4).Text & " X VL UNIT", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
            e.Graphics.DrawString("SUBTOTAL: " & ListView1.Items(count).SubItems(5).Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, yPos, 300, Font.Height), rightStyle)
            ' Atualizando dados para proximo
            ' loop
            count = count + 1
            totPos = totPos + 1
            ' Moves both rows down for the next item, 35 units per item: the first item uses
            ' 155/170, the second 190/205 and the third 225/240.
            topMargin = yPos + 20
            yPos = topMargin + 15    ' Proxima linha
        Next
        ' After the loop, topMargin is where the next item's first row would go, so the separator
        ' takes that slot and the totals start at yPos. With no items they land at 155 and 170.
        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, topMargin)
        e.Graphics.DrawString("VALOR TOTAL A PAGAR", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        e.Graphics.DrawString(txtvalor.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, yPos, 300, Font.Height), rightStyle)
        yPos = yPos + 15
        e.Graphics.DrawString("VALOR PAGO RECEBIDO", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        e.Graphics.DrawString(txtrecebido.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, yPos, 300, Font.Height), rightStyle)

        yPos = yPos + 20
        ' The change line is a fixed literal; it is not computed from txtvalor and txtrecebido.
        e.Graphics.DrawString("TROCO: R$ 0,00", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, yPos, 300, Font.Height), centerStyle)
        yPos = yPos + 20
        e.Graphics.DrawString("VENDA ID Cod: " & VendaId.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        ' Subtraction binds tighter than &, so this prints totPos - 1, the item count: three items
        ' leave totPos at 4 and print 3.
        e.Graphics.DrawString("TOTAL DE ITENS " & totPos - 1, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("FORMA DE PAGAMENTO: " & txtformapagamento.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        ' The instalment count is padded to two digits with a zero, so a value of 3 prints as
        ' "FINANCIAMENTO EM 03 X R$ " followed by ValorTextBox1.
        e.Graphics.DrawString("FINANCIAMENTO EM " & parcelas.TextBox1.Text.PadLeft(2, "0"c) & " X" & " R$" & " " & ValorTextBox1.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 8
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("Operador(a): " & txtoperador.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        ' Now is turned into text with the current culture's date and time format.
        e.Graphics.DrawString("DATA/HORA " & Now & " - " & "PDV: " & ncaixa.Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)

    End Sub

    ''' <summary>
    ''' Draws the same receipt as PrintDocument22_PrintPage, with the same coordinates and item
    ''' loop. The only difference is the financing line, which shows the amount from ValorTextBox1
    ''' without an instalment count.
    ''' </summary>
    Private Sub PrintDocument33_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument33.PrintPage

        PrintDocument33.DefaultPageSettings.Landscape = False
        Dim topMargin As Integer = 155 'tamanho da margem topo (eixo y)
        Dim yPos As Integer = 170 'posição yposição pag + margem
        Dim totPos As Integer = "001"
        ' Linhas já impressas
        Dim count As Integer = "0"

        Dim rightStyle As New StringFormat

        rightStyle.Alignment = StringAlignment.Far
        ' Estilo para texto centralizado
        Dim centerStyle As New StringFormat
        centerStyle.Alignment = StringAlignment.Center

        e.Graphics.DrawString(Strings.StrConv( _
                                  FormCaixa.txtendereco.Text, vbUpperCase), New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 15)
        e.Graphics.DrawString(Strings.StrConv( _
                                  FormCaixa.EnderecoLabel1.Text, vbUpperCase), New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, 30)
        e.Graphics.DrawString(Strings.StrConv( _
                                  FormCaixa.MaskedTextBox1.Text, vbUpperCase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 42)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 65)
        e.Graphics.DrawString("                             " & "DOCUMENTO AUXILIAR", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 80)
        e.Graphics.DrawString("                               " & "NOTA DE COMPRA", New Font("Microsoft Sans Serif", 9, FontStyle.Bold), Brushes.Black, 20, 95)

        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 110)
        e.Graphics.DrawString("ITEM  CODIGO         DESCRICAO                           VL UNIT", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, 125)
        e.Graphics.DrawString(" - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, 140)

        For Each eachitem As ListViewItem In ListView1.Items
            e.Graphics.DrawString(totPos & "   " & ListView1.Items(count).SubItems(1).Text & "   " & Strings.StrConv(ListView1.Items(count).SubItems(2).Text, vbUpperCase), New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, topMargin)
            e.Graphics.DrawString(ListView1.Items(count).SubItems(3).Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, topMargin, 300, Font.Height), rightStyle)
            e.Graphics.DrawString("Quant.: " & ListView1.Items(count).SubItems(4).Text & " X VL UNIT", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
            e.Graphics.DrawString("SUBTOTAL: " & ListView1.Items(count).SubItems(5).Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, yPos, 300, Font.Height), rightStyle)
            ' Atualizando dados para proximo
            ' loop
            count = count + 1
            ' totPos - 1 is printed below as the item count, just as in the other handler.
            totPos = totPos + 1
            topMargin = yPos + 20
            yPos = topMargin + 15    ' Proxima linha
        Next
        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, topMargin)
        e.Graphics.DrawString("VALOR TOTAL A PAGAR", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        e.Graphics.DrawString(txtvalor.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, yPos, 300, Font.Height), rightStyle)
        yPos = yPos + 15
        e.Graphics.DrawString("VALOR PAGO RECEBIDO", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        e.Graphics.DrawString(txtrecebido.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, yPos, 300, Font.Height), rightStyle)

        yPos = yPos + 20
        e.Graphics.DrawString("TROCO: R$ 0,00", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, New RectangleF(20, yPos, 300, Font.Height), centerStyle)
        yPos = yPos + 20
        e.Graphics.DrawString("VENDA ID Cod: " & VendaId.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("TOTAL DE ITENS " & totPos - 1, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("FORMA DE PAGAMENTO: " & txtformapagamento.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        ' No instalment count here, unlike the parcelas.TextBox1 line in
        ' PrintDocument22_PrintPage.
        e.Graphics.DrawString("FINANCIAMENTO DE R$ " & ValorTextBox1.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 9, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 8
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("Operador(a): " & txtoperador.Text, New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("DATA/HORA " & Now & " - " & "PDV: " & ncaixa.Text, New Font("Microsoft Sans Serif", 7, FontStyle.Regular), Brushes.Black, 20, yPos)
        yPos = yPos + 15
        e.Graphics.DrawString("- - - - - - - - - - - - - -", New Font("Microsoft Sans Serif", 8, FontStyle.Regular), Brushes.Black, 20, yPos)

    End Sub
    ''' <summary>
    ''' Loads every row of tvendas, sorted by idvenda, into DataGridView1 and moves the current cell
    ''' to the last row. Any exception sends control to cadastra1, which inserts a placeholder row
    ''' and reloads.
    ''' </summary>
    Private Sub organiza()
        Using cn As OleDbConnection = GetConnection()
            Try
                cn.Open()
                Dim SQL As String = "SELECT * from tvendas ORDER BY idvenda"
                Dim cmd As New OleDbCommand(SQL, cn)
                Dim adaptador As OleDbDataAdapter = New OleDbDataAdapter(cmd)
                Dim tabela As New DataTable
                adaptador.Fill(tabela)
                DataGridView1.DataSource = tabela
                ' After sorting, the last row holds the highest idvenda. If the grid has no row,
                ' index -1 throws and the catch path runs.
                DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0)
            Catch ex As Exception
                ' Connection errors and an empty grid both end up here, so a placeholder row may
                ' be inserted for either reason.
                cadastra1()
            Finally
                cn.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Closes the form only when no amount has been typed in txtrecebido; lbltroco is cleared after
    ''' Close is called.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If txtrecebido.Text = "" Then
            Me.Close()
            lbltroco.Text = ""
        End If


    End Sub


    ''' <summary>
    ''' Inserts a placeholder sale so the grid has a row to select, then reloads it through
    ''' organizaOutro. Its date columns carry 01/01/1901, the value deletaLinha later matches.
    ''' </summary>
    Private Sub cadastra1()
        Using cn As OleDbConnection = GetConnection()
            Try
                cn.Open()
                ' OleDb binds ? markers by position, so the parameter names below are not used for
                ' matching; only their order has to follow the column list.
                Dim SQL As String = "INSERT INTO tvendas (idvenda, data, valor, status, ncaixa, operador, formapagamento, parcelas, previsaorecebimento) VALUES (?,?,?,?,?,?,?,?,?)"
                vQuantVenda.Text = "0"
                vEstoquea.Text = "2"
                ' "01/01/1901" reads as the same date whether the culture puts day or month first.
                ' ids1a.Text then holds it in the current culture's format, and that text is what
                ' is sent for data and previsaorecebimento.
                Dim data1 As Date = "01/01/1901"
                ids1a.Text = data1
                Dim cmd As New OleDbCommand(SQL, cn)
                ' idvenda gets "2", and every other non-date column gets "0" from vQuantVenda.
                cmd.Parameters.Add(New OleDbParameter("@idvenda", vEstoquea.Text))
                cmd.Parameters.Add(New OleDbParameter("@data", ids1a.Text))
                cmd.Parameters.Add(New OleDbParameter("@valor", vQuantVenda.Text))
                cmd.Parameters.Add(New OleDbParameter("@status", vQuantVenda.Text))
                cmd.Parameters.Add(New OleDbParameter("@ncaixa", vQuantVenda.Text))
                cmd.Parameters.Add(New OleDbParameter("@operador", vQuantVenda.Text))
                cmd.Parameters.Add(New OleDbParameter("@formapagamento", vQuantVenda.Text))
                cmd.Parameters.Add(New OleDbParameter("@parcelas", vQuantVenda.Text))
                cmd.Parameters.Add(New OleDbParameter("@previsaorecebimento", ids1a.Text))
                ' Any insert error is swallowed, so organizaOutro runs whether or not a row was
                ' added.
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            Finally
                cn.Close()
            End Try
        End Using
        ' The reload is outside the Using block, so this connection is already closed before the
        ' next one opens.
        organizaOutro()
    End Sub


    ''' <summary>
    ''' Same load as organiza. On failure it calls cadastra1 once more and stops if that reload
    ''' also fails.
    ''' </summary>
    Private Sub organizaOutro()
        Using cn As OleDbConnection = GetConnection()
            Try
                cn.Open()
                Dim SQL As String = "SELECT * from tvendas ORDER BY idvenda"
                Dim cmd As New OleDbCommand(SQL, cn)
                Dim adaptador As OleDbDataAdapter = New OleDbDataAdapter(cmd)
                Dim tabela As New DataTable
                adaptador.Fill(tabela)
                DataGridView1.DataSource = tabela
                DataGridView1.CurrentCell = DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells(0)
            Catch ex As Exception
                ' Trace when the database keeps failing: organiza fails, cadastra1 inserts,
                ' organizaOutro fails and sets the flag, and cadastra1 inserts again. The nested
                ' organizaOutro then fails, sees the flag set and returns.
                If Not recargaFalhou Then
                    recargaFalhou = True
                    cadastra1()
                    ' Cleared after the nested call so that a later, separate reload failure gets
                    ' its own retry.
                    recargaFalhou = False
                End If
            Finally
                cn.Close()
            End Try
        End Using
    End Sub


    ''' <summary>
    ''' Removes the placeholder rows written by cadastra1, matching the data column against the
    ''' literal '01/01/1901'. Errors are swallowed, so a failed delete leaves the rows in place
    ''' without notice.
    ''' </summary>
    Private Sub deletaLinha()
        Using cn As OleDbConnection = GetConnection()
            Try
                cn.Open()
                Dim cmd As New OleDbCommand("Delete from tvendas where data='01/01/1901'", cn)
                cmd.ExecuteNonQuery()
                cn.Close()
            Catch ex As Exception
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Writes "-1" into parcelas.TextBox1, clears the amount received and puts the cursor back in
    ''' txtrecebido.
    ''' </summary>
    Public Sub volta()
        parcelas.TextBox1.Text = "-1"
        txtrecebido.Text = ""
        txtrecebido.Select()
        retorna()
    End Sub
    ''' <summary>
    ''' Does the same as volta for ParcelasEscolha.TextBox3, and also sets the payment method shown
    ''' on the receipt back to "Dinheiro".
    ''' </summary>
    Public Sub voltax()
        ParcelasEscolha.TextBox3.Text = "-1"
        txtformapagamento.Text = "Dinheiro"
        txtrecebido.Text = ""
        txtrecebido.Select()
        retorna1()
    End Sub

    ''' <summary>
    ''' Left empty, so clearing txtrecebido in retorna and retorna1 sets off no further work.
    ''' </summary>
    Private Sub txtrecebido_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtrecebido.TextChanged

    End Sub

    Private Sub retorna()
        txtrecebido.Text = ""
        ' The text was just cleared and TextChanged does nothing, so this branch always runs.
        If txtrecebido.Text = "" Then
            txtrecebido.Select()
            txtrecebido.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Does the same as volta, but writes "-1" into parcela1.TextBox1.
    ''' </summary>
    Public Sub volta1()
        parcela1.TextBox1.Text = "-1"
        txtrecebido.Text = ""
        txtrecebido.Select()
        retorna1()
    End Sub

    Private Sub retorna1()
        txtrecebido.Text = ""

        ' As in retorna, the field was cleared just above, so select and focus always follow.
        If txtrecebido.Text = "" Then
            txtrecebido.Select()
            txtrecebido.Focus()
        End If

    End Sub

    Private Sub txttroco_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Shows a critical message saying that a sale paid with two different payment methods cannot
    ''' be closed, then returns focus to txtrecebido without changing any sale data.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        MsgBox("Função Desabilitada na Cópia de Testes." & vbLf & "Não é possível Fechar Vendas com Pagamento Composto, Onde o Cliente Paga Usando Duas Formas Diferentes Entre Modalidades." & vbLf & vbLf & "Compre o Sistema para desbloquerar esta Funcionalidade!", MsgBoxStyle.Critical, "Zenretor - Sistema de Gerenciamento")
        txtrecebido.Select()
        txtrecebido.Focus()
    End Sub

    Private Sub dinh()


    End Sub


End Class
