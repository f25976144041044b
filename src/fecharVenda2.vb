' Closes a sale: Load takes the total, till number, operator and discount from FormCaixa and works
' out the next sale id, and the debit button then records the sale. The debit handler adds a
' tvendas row, a receivable tvendas2 row and a tcontas row through their binding sources. It
' pushes the boxes' text into those rows with the local Validate, saves all three with one
' UpdateAll and prints a receipt. Ligacoes walks every binding, NovaLinha moves to and clears each
' new row, and Validate writes box text into current rows. FormCaixa's timer is stopped while this
' form is open and restarted when it closes.
Partial Public Class fecharVenda2
    Inherits System.Windows.Forms.Form

#Region "Activities"

    ''' <summary>
    ''' Debit payment: swaps the cash group for the change area and opens parcela1 modally. A -1 in
    ''' its TextBox1 means the choice was abandoned, and volta1 restores the cash layout; any other
    ''' value goes on to build and save the sale.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        txtrecebido.BorderStyle = BorderStyle.None
        txtrecebido.ReadOnly() = True

        GroupBox1.Visible = False
        txttroco.Visible = True
        txttroco.Text = "R$ 0,00"
        txtvalor.ForeColor = Color.Red
        Panel1.Visible = True

        lbltroco.Visible = True
        lbltroco.Text = "Troco:"

        Panel6.Visible = True

        txtformapagamento.Text = "Débito"

        parcela1.ShowDialog()
        ' The box text is compared with numbers through VB's implicit conversion, so a non-numeric
        ' text there would throw.
        If parcela1.TextBox1.Text = -1 Then
            lbltroco.Visible = False
            Panel6.Visible = False
            txttroco.Visible = False
            GroupBox1.Visible = True
            volta1()
        Else
            ' More than one installment takes the rate from TextBoxJP, otherwise from TextBoxJN;
            ' TextBox1 later becomes the percentage taken off the faturado value.
            If parcela1.TextBox1.Text > 1 Then
                TextBox1.Text = parcela1.TextBoxJP.Text
            Else
                TextBox1.Text = parcela1.TextBoxJN.Text
            End If
            TextBox2.Text = parcela1.TextBox2.Text

            ' For debit the amount received is exactly the total, shown as currency.
            Dim valor = CDbl(txtvalor1.Text)
            txtrecebido.Text = valor.ToString("C")

            ' Fill comes before AddNew; NovaLinha then makes the added row current and blanks its
            ' boxes, so the assignments below fill the new row and not the last saved one.
            Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
            Me.TvendasBindingSource.AddNew()
            Me.TvendasDataGridView.CurrentCell = Me.TvendasDataGridView(0, Me.TvendasDataGridView.RowCount - 1)

            'adiciona a id da venda
            Me.IdvendaTextBox.Text = gravaid.Text

            Me.DataDateTimePicker.Text() = Today

            Me.ValorTextBox.Text() = Me.txtvalor1.Text

            Me.StatusTextBox.Text() = "Fechado"

            Me.NcaixaTextBox.Text() = Me.txtncaixa.Text

            Me.OperadorTextBox.Text() = Me.txtoperador.Text

            Me.FormapagamentoTextBox.Text() = Me.txtformapagamento.Text

            Me.ParcelasTextBox.Text() = 1

            Me.PrevisaorecebimentoTextBox.Text() = Today

            Me.IdcancelaTextBox.Text() = gravaid.Text

            Dim f As DateInterval = DateInterval.Month
            Dim x As String = Today
            Dim date1 As Date = x
            Dim per As String = 1
            Dim numMe As Double = Val(per)
            Me.PrevisaorecebimentoTextBox.Text() = Today
            '_______________________________________________________________________________________

            'LANÇAMENTO A RECEBER
            'Tvendas2

            Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
            ' This row copies value, operator and payment form from the tvendas boxes just filled,
            ' so those must be set first.
            Me.Tvendas2BindingSource.AddNew()

            Me.ValorTextBox1.Text() = Me.ValorTextBox.Text

            Me.StatusTextBox1.Text() = "Fechado"

            Me.NcaixaTextBox1.Text() = Me.txtncaixa.Text

            Me.OperadorTextBox1.Text() = Me.OperadorTextBox.Text

            Me.FormapagamentoTextBox1.Text() = Me.FormapagamentoTextBox.Text

            Me.PrevisaorecebimentoTextBox1.Text() = Today

            Me.ParcelasTextBox1.Text() = 1

            Me.IdcancelaTextBox1.Text() = gravaid.Text

            'ID DESCONTADA DA TABELA BANCO DE DADOS

            Dim cs As String = Me.DataGridView1.CurrentCell.Value
            ' Both ids are the grid's current cell plus one through implicit numeric conversion,
            ' so a current value of 41 gives 42 in each box.
            Me.VendaId.Text = Me.DataGridView1.CurrentCell.Value + 1
            Me.IdvendaParcelaTextBox.Text = cs + 1
            '________________________________________________________________________________'

            Me.DataDateTimePicker1.Text() = Today


            Dim dataVenda As Date = Date.Today

            Dim date2 As Date = dataVenda

            ' The tcontas row: description from payment form and TextBox2, Forma gets the year and
            ' Forma2 the month number of today.
            Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
            Me.TcontasBindingSource.AddNew()

            Me.DescricaoTextBox.Text() = "Venda em " + Me.FormapagamentoTextBox1.Text + " - " + TextBox2.Text
            Me.ClassificacaoTextBox.Text() = "A Receber"
            Me.ValorliquidoTextBox.Text() = Me.ValorTextBox1.Text
            Me.FormaTextBox.Text() = DatePart(DateInterval.Year, date2)
            Me.ObservacoesTextBox.Text() = Me.PrevisaorecebimentoTextBox1.Text
            Me.VencimentoTextBox.Text() = Me.PrevisaorecebimentoTextBox1.Text
            Me.VencimentoTextBox1.Text() = Today
            Me.SituacaoTextBox.Text() = "Fechado"
            ' Net of the card fee: value minus value times rate over 100. For 200 at rate 3 this
            ' is 200 - 6 = 194, formatted to two decimals.
            Dim conta As String = Me.ValorliquidoTextBox.Text - (Me.ValorliquidoTextBox.Text * Me.TextBox1.Text / 100)
            Me.ValorfaturadoTextBox.Text() = FormatNumber(conta, 2)
            Me.FormaPagamentoTextBox2.Text() = Me.FormapagamentoTextBox1.Text

            Me.IdcancelaTextBox2.Text() = gravaid.Text

            Me.Forma2TextBox.Text() = DatePart(DateInterval.Month, date2)

            Me.BandeiraTextBox.Text() = Me.TextBox2.Text

            ' DatePart gives 1 to 12, so exactly one of these branches writes the month name.
            If Me.Forma2TextBox.Text() = 1 Then
                Me.MêsTextBox.Text() = "Janeiro"
            End If
            If Me.Forma2TextBox.Text() = 2 Then
                Me.MêsTextBox.Text() = "Fevereiro"
            End If
            If Me.Forma2TextBox.Text() = 3 Then
                Me.MêsTextBox.Text() = "Março"
            End If
            If Me.Forma2TextBox.Text() = 4 Then
                Me.MêsTextBox.Text() = "Abril"
            End If
            If Me.Forma2TextBox.Text() = 5 Then
                Me.MêsTextBox.Text() = "Maio"
            End If
            If Me.Forma2TextBox.Text() = 6 Then
                Me.MêsTextBox.Text() = "Junho"
            End If
            If Me.Forma2TextBox.Text() = 7 Then
                Me.MêsTextBox.Text() = "Julho"
            End If
            If Me.Forma2TextBox.Text() = 8 Then
                Me.MêsTextBox.Text() = "Agosto"
            End If
            If Me.Forma2TextBox.Text() = 9 Then
                Me.MêsTextBox.Text() = "Setembro"
            End If
            If Me.Forma2TextBox.Text() = 10 Then
                Me.MêsTextBox.Text() = "Outubro"
            End If
            If Me.Forma2TextBox.Text() = 11 Then
                Me.MêsTextBox.Text() = "Novembro"
            End If
            If Me.Forma2TextBox.Text() = 12 Then
                Me.MêsTextBox.Text() = "Dezembro"
            End If

            Me.VencimentoTextBox.Text() = Today
            Me.VencimentoTextBox1.Text() = Today

            ' Calls the Shadows Validate below, which writes every bound box into its current row;
            ' only then do the three EndEdit calls commit, and UpdateAll saves all tables
            ' together. Skipping Validate would leave the rows without the typed values.
            Me.Validate()
            Me.TvendasBindingSource.EndEdit()
            Me.Tvendas2BindingSource.EndEdit()
            Me.TcontasBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            PrintDocument3.DefaultPageSettings.Landscape = False

            PrintDocument3.Print()

            FormCaixa.reimpressao.Text = "PrintDocument3.Print()"

            ' Focus goes to idcaixa once the receipt is printed.
            idcaixa.Select()
            idcaixa.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only sets the payment form and moves focus to the received box for the amount to be typed.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        txtformapagamento.Text = "Outros"
        txtrecebido.Select()
        txtrecebido.Focus()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        txtformapagamento.Text = "Dinheiro"
        txtrecebido.Select()
        txtrecebido.Focus()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Runs txtrecebido's KeyDown handler directly with an F2 key, as if F2 were pressed in
        ' that box.
        txtrecebido_KeyDown(txtrecebido, New KeyEventArgs(Keys.F2))
    End Sub

    ''' <summary>
    ''' Runs on every ShowDialog of the default instance, so it prepares each sale: the next sale
    ''' id, the total from FormCaixa, till number, operator, discount and a clean screen.
    ''' </summary>
    Private Sub fecharVenda2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Turning off CausesValidation on every bound box keeps an empty number box from blocking
        ' the close, which the comment above NovaLinha describes.
        LimitesNaEscala(Me)
        FormCaixa.Timer_1.Stop()
        For Each b In Ligacoes(Me)
            b.Control.CausesValidation = False
        Next
        organiza()
        ' The next sale id is DataGridView1's current cell plus one, read after organiza and
        ' before deletaLinha.
        gravaid.Text = DataGridView1.CurrentCell.Value + 1
        deletaLinha()

        txtvalor.Text = FormCaixa.somado.Text
        ' txtvalor1 keeps the plain decimal; setting it raises txtvalor1_TextChanged, which
        ' rewrites txtvalor as currency.
        txtvalor1.Text = CDec(FormCaixa.somado.Text)
        txtncaixa.Text = FormCaixa.NdoCaixaTextBox1.Text
        ' Kept at its size: with no till number (no store configuration yet) the auto-sized label would have no width,
        ' and Mono leaves a window of no width out of the stacking, which brings the grid behind it over the fields.
        ncaixa.AutoSize = False
        ncaixa.Text = FormCaixa.NdoCaixaTextBox1.Text
        txtoperador.Text = strLogin
        ' IsNumeric is checked first and AndAlso short-circuits, so CDec never sees a non-numeric
        ' text; empty, text or zero discounts all show R$0,00.
        If IsNumeric(FormCaixa.desconto.Text) AndAlso CDec(FormCaixa.desconto.Text) <> 0 Then
            vldesconto.Text = FormCaixa.desconto.Text
        Else
            vldesconto.Text = "R$0,00"
        End If

        ' Each opening starts from cash with empty received and change boxes, since the same
        ' instance is reused.
        txtformapagamento.Text = "Dinheiro"
        Label1.Text = "Forma de Pagamento: " & txtformapagamento.Text
        txtrecebido.Text = ""
        txtrecebido.ReadOnly = False
        txttroco.Text = ""
        lbltroco.Text = ""
        Panel1.Visible = False
        GroupBox1.Visible = True
        GroupBox1.Enabled = True
        txtvalor.ForeColor = Color.FromArgb(0, 0, 100)
        txtrecebido.Select()
    End Sub

    Private Sub fecharVenda2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        FormCaixa.Timer_1.Start()
        ' FormCaixa adds the cart again on every F4, so the copy is dropped here.
        Me.ListView1.Items.Clear()
    End Sub

    Private Sub fecharVenda2_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' A solid red border is drawn around the client area on every repaint.
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
    End Sub

    ' Mono's BindingSource.AddNew leaves the position on the old row and the bound boxes showing its
    ' values, its Validate/EndEdit never write the boxes into the row, and closing the form validates
    ' every box (an empty number box then stops the close). So the boxes don't validate (Load), and
    ' NovaLinha and Validate do here what .NET does: the new row becomes current with empty boxes,
    ' and the boxes' text goes into the current row before EndEdit.
    Private Sub NovaLinha(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles TvendasBindingSource.ListChanged, Tvendas2BindingSource.ListChanged, TcontasBindingSource.ListChanged
        ' Only ItemAdded events for rows still marked new are acted on, so other list changes
        ' leave the position alone.
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded Then Exit Sub
        Dim bs = CType(sender, BindingSource)
        If Not CType(bs.List(e.NewIndex), DataRowView).IsNew Then Exit Sub
        bs.Position = e.NewIndex
        ' Only boxes bound to the source that raised the event are cleared; boxes of the other two
        ' tables keep their text.
        For Each b In Ligacoes(Me)
            If b.DataSource Is sender Then b.Control.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' For each binding whose source's current item is a row and whose box is not empty, converts
    ''' the text to the column's type and stores it. A text that fails to convert is skipped
    ''' silently, leaving the row's old value. It ends with the form's own Validate.
    ''' </summary>
    Private Shadows Function Validate() As Boolean
        For Each b In Ligacoes(Me)
            Dim linha = TryCast(CType(b.DataSource, BindingSource).Current, DataRowView)
            If linha Is Nothing Or b.Control.Text = "" Then Continue For
            Dim campo = b.BindingMemberInfo.BindingField
            Try
                Dim valor = Convert.ChangeType(b.Control.Text, linha.Row.Table.Columns(campo).DataType)
                ' Comparing first means a field whose value already matches is not assigned again.
                If Not valor.Equals(linha(campo)) Then linha(campo) = valor
            Catch
            End Try
        Next
        Return MyBase.Validate()
    End Function

    ''' <summary>
    ''' Depth first: a control's own bindings come before those of its children, at any nesting
    ''' depth.
    ''' </summary>
    Private Iterator Function Ligacoes(pai As Control) As IEnumerable(Of Binding)
        For Each c As Control In pai.Controls
            For Each b As Binding In c.DataBindings
                Yield b
            Next
            For Each b In Ligacoes(c)
                Yield b
            Next
        Next
    End Function

    Private Sub txtvalor1_TextChanged(sender As Object, e As EventArgs) Handles txtvalor1.TextChanged
        ' Non-numeric text leaves txtvalor unchanged instead of throwing in CDec.
        If IsNumeric(txtvalor1.Text) Then txtvalor.Text = CDec(txtvalor1.Text).ToString("C")
    End Sub
#End Region

End Class
