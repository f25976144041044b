''' <summary>
''' A price-lookup form that pauses the cashier form's Timer_1 while open and restarts it on
''' closing. Each edit of the barcode box runs a LIKE query and shows the first row's name and
''' currency-formatted price. Enter in the barcode box moves focus to Label3, and Enter there
''' appends the product to FormCaixa.ListView1, recomputes the sale totals on FormCaixa and clears
''' the box for the next code. Escape clears a non-empty code, or closes the form when the code is
''' already empty.
''' </summary>
Public Class FormConsultaPreco

    Private Sub FormConsultaPreco_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FormCaixa.Timer_1.Start()
    End Sub

    Private Sub FormConsultaPreco_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        ' Timer_1 on FormCaixa stays stopped while this form is open and restarts in FormClosing,
        ' so these two calls must stay paired.
        FormCaixa.Timer_1.Stop()
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        codigodoproduto.Select()
        Label1.Visible = False
        Label2.Visible = False
    End Sub

    Private Sub FormConsultaPreco_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
    End Sub

    Private Sub codigodoproduto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles codigodoproduto.KeyDown
        ' Enter only moves focus; the product is added by Label3's KeyDown handler, so two Enter
        ' presses are needed to add an item.
        If e.KeyCode = Keys.Enter Then
            If codigodoproduto.Text <> "" Then
                Label3.Focus()
            Else
                MsgBox("   Ops... Produto Não Localizado!   ", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                codigodoproduto.Focus()
            End If
        End If

        ' Escape acts in two steps: the first press clears a typed code, and a second press on the
        ' empty box closes the form.
        If e.KeyCode = Keys.Escape Then
            If codigodoproduto.Text <> "" Then
                codigodoproduto.Text = ""
                codigodoproduto.Focus()
            Else
                codigodoproduto.Text = ""
                Me.Close()
            End If
        End If
    End Sub

    Private Sub label3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Label3.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Adding needs a code in the box because carregaProduto reads the row that the last
            ' lookup bound to DataGridView10.
            If codigodoproduto.Text <> "" Then
                Call carregaProduto()
            End If
        End If

        If e.KeyCode = Keys.Escape Then
            If codigodoproduto.Text <> "" Then
                codigodoproduto.Text = ""
                codigodoproduto.Focus()
            Else
                codigodoproduto.Text = ""
                Me.Close()
            End If
        End If
    End Sub

    Private Sub codigodoproduto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles codigodoproduto.TextChanged
        ' Text that IsNumeric rejects, such as "12a", is cleared. The empty branch below then
        ' blanks the name and price fields, and the query is skipped.
        If IsNumeric(codigodoproduto.Text) = False Then
            codigodoproduto.Text = ""
        End If

        If codigodoproduto.Text = "" Then
            Label1.Visible = False
            Label2.Visible = False
            codigodoproduto.Text = ""
            nomedoproduto.Text = ""
            precounitario.Text = ""
            precounitario2.Text = ""
            codigodoproduto.Focus()
        End If

        If codigodoproduto.Text <> "" Then
            Using con As OleDb.OleDbConnection = GetConnection()

                Dim semLinhas As Boolean = False

                Try

                    con.Open()

                    ' Every keystroke runs this query as a substring match, so typing "789" also
                    ' matches a barcode such as "1789". Only the first returned row is used, and
                    ' CodigoExatoPrimeiro puts an exact match first.
                    Dim sql As String = "SELECT * from Trecebermercadorias WHERE codbarras LIKE ?"

                    Dim cmd As New OleDb.OleDbCommand(sql, con)

                    cmd.Parameters.AddWithValue("@codbarras", "%" & codigodoproduto.Text & "%")

                    Dim da As New OleDb.OleDbDataAdapter(cmd)

                    Dim dt As New DataTable()

                    da.Fill(dt)

                    ' The flag is set before any row is read, so an exception raised on an empty
                    ' result is reported as product not found rather than with its own message.
                    semLinhas = (dt.Rows.Count = 0)

                    CodigoExatoPrimeiro(dt, codigodoproduto.Text)

                    DataGridView10.DataSource = dt

                    ' Cells are read by position from SELECT *: index 0 is the id, 2 the name and
                    ' 5 the unit price, so these depend on the table's column order.
                    ProdutorecebidoTextBox1.Text = DataGridView10.Rows(0).Cells(2).Value

                    nomedoproduto.Text = ProdutorecebidoTextBox1.Text

                    Dim dou As Decimal

                    ' The raw value is kept in precounitario2. precounitario shows it with "C" in
                    ' the current culture, so 3.5 appears as a currency string such as "$3.50".
                    dou = DataGridView10.Rows(0).Cells(5).Value

                    precounitario2.Text = DataGridView10.Rows(0).Cells(5).Value

                    If precounitario2.Text <> "" Then
                        precounitario.Text = dou.ToString("C")
                    End If

                    Label1.Visible = True
                    Label2.Visible = True

                Catch ex As Exception
                    ' Clearing codigodoproduto here raises TextChanged again, which takes the
                    ' empty branch and skips the query.
                    Label1.Visible = False
                    Label2.Visible = False
                    codigodoproduto.Text = ""
                    nomedoproduto.Text = ""
                    precounitario.Text = ""
                    precounitario2.Text = ""
                    codigodoproduto.Focus()
                    If semLinhas Then
                        MsgBox("Produto Não Localizado!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                    Else
                        MsgBox(ex.Message, MsgBoxStyle.Critical, "Zenretor Sistema de Gerenciamento")
                    End If
                    codigodoproduto.Focus()
                Finally
                    con.Close()
                End Try

            End Using
        End If
    End Sub

    Private Sub precounitario2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles precounitario2.TextChanged

    End Sub

    Private Sub carregaProduto()

        Dim quantidadeLinhas As String
        ' The quantity of every added line is fixed at 1, so the subtotal column equals the
        ' formatted unit price.
        quantidadeLinhas = 1

        IdprodutoTextBox.Text = DataGridView10.Rows(0).Cells(0).Value

        Dim i As New ListViewItem

        i.Text = IdprodutoTextBox.Text         '0 idproduto
        i.SubItems.Add(codigodoproduto.Text)      '1 cod da barras Data Grid
        i.SubItems.Add(nomedoproduto.Text)     '2 produto da dataridview
        i.SubItems.Add(precounitario.Text)     '3 pre unitario valor unitario
        i.SubItems.Add(quantidadeLinhas)   '4 quantidade
        i.SubItems.Add(precounitario.Text)    '5 valor final = valor unitario SUBTOTAL

        FormCaixa.ListView1.Items.Add(i)      ' Add na listview

        Dim vendas As Decimal = 0

        Dim tudo As String

        For Each item As ListViewItem In FormCaixa.ListView1.Items

            ' The total adds column 5 of every row whose column 4 is numeric, relying on implicit
            ' conversion of the currency text. For example, rows priced 2.00 and 3.50 give 5.50.
            vendas += IIf(IsNumeric(item.SubItems(4).Text), item.SubItems(5).Text, 0)
        Next

        tudo = vendas.ToString("C")

        FormCaixa.Label8.Text = vendas

        Dim outroTexto As String

        outroTexto = tudo

        FormCaixa.somado.Text = outroTexto

        Dim totalvalor As Decimal

        ' The total is converted back from the formatted text. somado and TextBox1 are then
        ' swapped so that both end holding the new total as a plain number.
        totalvalor = FormCaixa.somado.Text

        FormCaixa.somado.Visible = True
        FormCaixa.somado.Text = FormCaixa.TextBox1.Text

        FormCaixa.TextBox1.Text = totalvalor.ToString

        FormCaixa.LabelValorF.Text = totalvalor

        FormCaixa.somado.Text = FormCaixa.TextBox1.Text

        Call FormCaixa.recalcular()

        FormCaixa.nomedoproduto.Text = nomedoproduto.Text

        FormCaixa.label12.Text = 2

        FormCaixa.Timer2.Enabled = True

        ' Label6 works as a countdown that starts at 1. Timer1_Tick lowers it on each tick, so
        ' Label5, shown by outro, is hidden on the second tick.
        Timer1.Enabled = True
        Label6.Text = 1
        Call outro()
    End Sub

    Private Sub outro()
        ' Clearing the code raises TextChanged, which blanks the name and price fields and returns
        ' focus for the next product.
        If codigodoproduto.Text <> "" Then
            codigodoproduto.Text = ""
            Label5.Visible = True
            codigodoproduto.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Resets the cashier form's entry fields and puts the cursor back in its barcode box.
    ''' </summary>
    Private Sub limpatela()
        FormCaixa.precounitario.Text = ""
        FormCaixa.subtotal.Text = ""
        FormCaixa.codigodoproduto.Text = ""
        FormCaixa.quantidade.Text = ""
        FormCaixa.taxa.Text = ""
        FormCaixa.desconto.Text = ""
        FormCaixa.idprod.Text = ""
        FormCaixa.codigodoproduto.Select()
        FormCaixa.codigodoproduto.Focus()
    End Sub

    Private Sub TrecebermercadoriasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit pending edits to the binding source before UpdateAll writes
        ' every table change in SistemaDataSet.
        Me.Validate()
        Me.TrecebermercadoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub precounitario_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles precounitario.TextChanged

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label6.Text = Label6.Text - 1
        If Label6.Text = "-1" Then
            Label6.Text = TimeString
            TimeString.TrimEnd()
            Label6.Text = "0"
            ' At -1 the countdown stops: Label6 is reset to "0", the timer is disabled and Label5
            ' is hidden until the next item is added.
            Timer1.Enabled = False
            Label5.Visible = False
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

End Class
