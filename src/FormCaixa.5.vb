' Runs the till's keyboard flow. The product-code box's KeyDown handler routes function keys to
' actions: clearing fields, opening lookup and settings dialogs, totalling ListView1 and handing
' its rows to fecharVenda2 to close the sale. Typing a code runs an OleDb lookup in
' Trecebermercadorias that fills the product name and unit price. A toolstrip search filters the
' typed dataset through TrecebermercadoriasTableAdapter. The text "R$ 0,00" in somado and
' valortotal, and whether somado is visible, act as shared markers of an open sale.
Imports System.Data.OleDb
Imports System.Data
Imports System.IO.Stream
Imports System.Net.Mime.MediaTypeNames
Imports System.Runtime.InteropServices.Marshal
Imports System.Net.Sockets
Partial Public Class FormCaixa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each key is tested in its own If block, so one press can reach several blocks. Only F3 and
    ''' the Enter case with an empty quantity leave early with Exit Sub. Every other key passes the
    ''' focus reset after the F4 block.
    ''' </summary>
    Private Sub codigodoproduto_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles codigodoproduto.KeyDown

        ' F3 starts a new item: the code box is emptied, quantity defaults to 1 and the focus
        ' moves to quantidade.
        If (e.KeyCode = Keys.F3) Then
            codigodoproduto.Text = ""
            quantidade.Text = 1
            quantidade.Focus()
            Exit Sub
        End If

        ' Enter loads the product only when both the code and the quantity are filled. With a code
        ' but no quantity, the focus moves to quantidade. With no code, TextBox2 is emptied
        ' instead.
        If (e.KeyCode = Keys.Enter) Then
            If codigodoproduto.Text <> "" Then
                If quantidade.Text <> "" Then
                    Call carregaProduto()
                Else : quantidade.Focus()
                    Exit Sub
                End If
            Else
                Me.TextBox2.Text = ""
                Me.codigodoproduto.Focus()

            End If
        End If

        'F1 ******************************************
        If (e.KeyCode = Keys.F1) Then
            ' The message appears only for a zero total, and the total is still recomputed below.
            If valortotal.Text = "R$ 0,00" Then
                MsgBox("Nada Foi Alterado, Pois o Sistema Já Gerou Uma Venda Anteriormente. Basta Adicionar Itens.", vbInformation, "Zenretor Sistema de Gerenciamento")
                codigodoproduto.Focus()
            End If
            Dim subtotal As Decimal = CDec(0.0)
            For Each itm As ListViewItem In ListView1.Items
                ' A row counts only when column 4 is numeric, and the amount added is column 5;
                ' other rows add 0. For example, rows whose column 5 holds "2,50" and "3,00" give
                ' 5.50, and "C" formats that in the current culture.
                subtotal += IIf(IsNumeric(itm.SubItems(4).Text), itm.SubItems(5).Text, 0)
            Next
            Dim SubtotalText As String = subtotal.ToString("C")
            ' Label8 keeps the raw decimal, while TextBox1, somado and valortotal all receive the
            ' formatted text. The later "R$ 0,00" tests match only when the current culture
            ' formats zero that way.
            Label8.Text = subtotal
            TextBox1.Text = SubtotalText
            somado.Text = TextBox1.Text
            valortotal.Text = somado.Text

            If somado.Text = "R$ 0,00" Then
                codigodoproduto.Focus()
                codigodoproduto.Select()
            Else : MsgBox("Exixte Uma Venda Aberta! Cancele ou Conclua a Venda Atual." & vbLf & "O Valor da Venda Atual é de: " & somado.Text, vbInformation, "Zenretor Sistema de Gerenciamento")
                codigodoproduto.Focus()
                codigodoproduto.Select()
            End If
        End If
        'F1 ******************************************

        'F7 ******************************************
        If (e.KeyCode = Keys.F7) Then
            FormConsultaPreco.ShowDialog()
        End If
        'F7 ******************************************

        'F12 ******************************************
        If (e.KeyCode = Keys.F12) Then
            ' A hidden somado is taken to mean no sale is open, so only then may the till be
            ' closed.
            If Me.somado.Visible = False Then
                formFecharSistema.ShowDialog()
            Else : MsgBox("Existe Uma Venda Aberta no Sistema!" & vbLf & "Para Encerrar o Caixa, Conclua ou Cancela a Venda.", vbInformation, "Zenretor Sistema de Gerenciamento")
                codigodoproduto.Select()
            End If
        End If
        'F12 ******************************************

        'F6 ******************************************
        If (e.KeyCode = Keys.F6) Then
            ' This compares strings character by character, not amounts. "R$ 10,00" passes because
            ' '1' sorts after '0', while "R$ 0,00" and an empty total do not pass.
            If valortotal.Text >= "R$ 0,01" Then
                taxa.Enabled = True
                desconto.Enabled = True
                ' Fee and discount are reset to 0 and enabled before porcentForm opens.
                Me.taxa.Text = 0
                Me.desconto.Text = 0
                porcentForm.ShowDialog()
            Else
                codigodoproduto.Focus()
                codigodoproduto.Select()
            End If
        End If
        'F6 ******************************************

        'L ******************************************
        If (e.KeyCode = Keys.L) Then
            codigodoproduto.Text = ""
            flivre()
        End If


        'L ******************************************
        If (e.KeyCode = Keys.F9) Then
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


        If (e.KeyCode = Keys.F4) Then

            ' Each row's six columns are copied into fecharVenda2.ListView1 before any total
            ' check, and they are appended to whatever that list already holds. CountList tracks
            ' the loop position, so Items(CountList) is the current row.
            If ListView1.Items.Count <> "0" Then
                ListView1.MultiSelect = False
                ListView1.FullRowSelect = True
                Dim CountList As Integer = "0"

                For Each row As ListViewItem In ListView1.Items
                    Dim ls As New ListViewItem
                    ls.Text = ListView1.Items(CountList).Text
                    ls.SubItems.Add(ListView1.Items(CountList).SubItems(1).Text)
                    ls.SubItems.Add(ListView1.Items(CountList).SubItems(2).Text)
                    ls.SubItems.Add(ListView1.Items(CountList).SubItems(3).Text)
                    ls.SubItems.Add(ListView1.Items(CountList).SubItems(4).Text)
                    ls.SubItems.Add(ListView1.Items(CountList).SubItems(5).Text)
                    fecharVenda2.ListView1.Items.Add(ls)
                    CountList += 1
                Next
            End If

            ' There are three outcomes: a zero total only refocuses, a hidden somado reports that
            ' nothing can be closed, and otherwise the total is rebuilt and the closing dialog
            ' opens.
            If somado.Text = "R$ 0,00" Then
                codigodoproduto.Focus()
            ElseIf Me.somado.Visible = False Then
                MsgBox("A Venda Não Pode Ser Fechada Sem Valores! ", vbInformation, "Zenretor Sistema de Gerenciamento")
                codigodoproduto.Focus()
            Else
                Dim subtotal As Decimal = CDec(0.0)
                For Each itm As ListViewItem In ListView1.Items
                    subtotal += IIf(IsNumeric(itm.SubItems(4).Text), itm.SubItems(5).Text, 0)
                    ' somado becomes visible only when ListView1 has at least one row.
                    Me.somado.Visible = True
                Next
                Dim SubtotalText As String = subtotal.ToString("C")
                Label8.Text = subtotal
                TextBox1.Text = SubtotalText
                ' LabelValorF takes somado's text, which this branch does not update, so it shows
                ' the total last set by F1.
                LabelValorF.Text = somado.Text
                ' The dialog is modal, so the product reload below runs only after it closes.
                fecharVenda2.ShowDialog()

                Dim dr As OleDbDataReader = Nothing
                Dim dr2 As OleDbDataReader = Nothing

                ' This runs only after the fecharVenda2 dialog has closed. It adds every product
                ' name from tprodutos to ListBox1, cleared first, and any failure shows its error.
                Using con As OleDbConnection = GetConnection()
                    Try

                        con.Open()
                        Dim sql As String = "SELECT * from tprodutos"

                        Dim comando As New OleDbCommand(sql, con)
                        Dim comando2 As New OleDbCommand(sql, con)
                        Dim adaptador As New OleDbDataAdapter(comando2)
                        Dim dtst As New DataSet

                        adaptador.Fill(dtst, "tprodutos")

                        ListBox1.Items.Clear()
                        For Each row As DataRow In dtst.Tables("tprodutos").Rows

                            ' Only the produtorecebido column of each tprodutos row goes into
                            ' ListBox1.
                            ListBox1.Items.Add(row("produtorecebido").ToString)

                        Next


                    Catch ex As Exception

                        MsgBox("Erro ao Carregar os Produtos: " & ex.Message, vbInformation, "Zenretor Sistema de Gerenciamento")
                        Me.codigodoproduto.Text = ""
                        Me.nomedoproduto.Text = ""
                        Me.codigodoproduto.Focus()

                    Finally
                        con.Close()
                    End Try
                End Using

            End If


        End If
        ' This runs for every key that gets here, so the focus returns to the code box even after
        ' F4's dialog.
        codigodoproduto.Focus()

        'SO NECESSITA DA CHAMADA
        If (e.KeyCode = Keys.F8) Then

            ' Show is modeless, so Enabled = False is what keeps input away from the till while
            ' formPrepacao is open.
            formPrepacao.Show()
            Me.Enabled = False

        End If




        If (e.KeyCode = Keys.F10) Then
            btnf10()
        End If

        If (e.KeyCode = Keys.F11) Then
            btnf11()
        End If

        If (e.KeyCode = Keys.F2) Then
            codigodoproduto.Select()
            codigodoproduto.Focus()
            FormConsultaEstoque.ShowDialog()


            ' After the stock dialog closes, a non-empty code box sends the focus to quantidade,
            ' so the quantity can be typed next.
            If codigodoproduto.Text = "" Then
                codigodoproduto.Select()
                codigodoproduto.Focus()

            Else
                quantidade.Select()
                quantidade.Focus()

            End If


        End If
        If (e.KeyCode = Keys.F5) Then

            ' F5 reveals DataGridView1 and gives it the focus for keyboard browsing.
            DataGridView1.Visible = True
            DataGridView1.Select()
            DataGridView1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Runs on every change of the code, so typing "7891" runs four queries, one per character.
    ''' Setting Text to "" inside this handler raises it again, and that pass reaches limpatela.
    ''' </summary>
    Private Sub codigodoproduto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles codigodoproduto.TextChanged

        If Not IsNumeric(codigodoproduto.Text) Then
            codigodoproduto.Text = ""
        End If

        If codigodoproduto.Text = "L" Then
            codigodoproduto.Text = ""
        End If

        If codigodoproduto.Text = "l" Then
            codigodoproduto.Text = ""
        End If

        If codigodoproduto.Text = "" Then
            Call limpatela()
            Exit Sub

        End If
        ' A blank quantity defaults to 1 before the lookup, so a found product always has a
        ' quantity.
        If quantidade.Text = "" Then
            quantidade.Text = 1
        End If

        Using con As OleDbConnection = GetConnection()
            Try

                con.Open() 'deve ser fechado assim que possível
                ' The code is wrapped in % on both sides, so "789" matches any barcode that
                ' contains it. The single ? is filled by position, as OleDb parameters are.
                Dim sql As String = "SELECT * from Trecebermercadorias WHERE codbarras LIKE ?"
                Dim comando As New OleDbCommand(sql, con)
                comando.Parameters.AddWithValue("?", "%" & codigodoproduto.Text & "%")
                Dim adaptador As New OleDbDataAdapter(comando)
                Dim dt As New DataTable
                adaptador.Fill(dt)
                CodigoExatoPrimeiro(dt, codigodoproduto.Text)
                DataGridView10.DataSource = dt


                ' An exact barcode match is moved to the first row by CodigoExatoPrimeiro.
                ' The first matching row wins. Cells(2) is read as the product name and Cells(5)
                ' as the unit price, so reordering the table's columns changes what is shown. With
                ' no match, Rows(0) throws and the catch below reports "Produto Não Localizado!".
                ProdutorecebidoTextBox1.Text = (DataGridView10.Rows(0).Cells(2).Value)
                nomedoproduto.Text = ProdutorecebidoTextBox1.Text
                precounitario.Text = (DataGridView10.Rows(0).Cells(5).Value)


            Catch ex As Exception

                MsgBox("Produto Não Localizado!", vbInformation, "Zenretor Sistema de Gerenciamento")
                Me.codigodoproduto.Text = ""
                Me.nomedoproduto.Text = ""
                Me.codigodoproduto.Focus()
                Exit Sub

            Finally
                con.Close()
            End Try
        End Using

    End Sub
    ''' <summary>
    ''' Resets the entry fields between items and leaves the focus in the code box.
    ''' </summary>
    Sub limpatela()

        precounitario.Text = ""
        subtotal.Text = ""

        codigodoproduto.Text = ""
        quantidade.Text = ""
        taxa.Text = ""
        desconto.Text = ""
        idprod.Text = ""
        codigodoproduto.Select()
        codigodoproduto.Focus()
        'o nome tem alguma logica no alterar estoque. descricao desvincula do nome. 

    End Sub

    ''' <summary>
    ''' label12 holds a countdown that drops by one each tick. Starting from 3, it shows 2, 1, 0 and
    ''' then -1. At -1 the label is set back to "0", the timer stops and the shown product name is
    ''' cleared, which takes four ticks in all.
    ''' </summary>
    Private Sub Timer2_Tick() Handles Timer2.Tick

        label12.Text = label12.Text - 1
        If label12.Text = "-1" Then
            label12.Text = TimeString
            TimeString.TrimEnd()
            label12.Text = "0"
            Me.Timer2.Enabled = False
            nomedoproduto.Text = ""

        End If

    End Sub

    Private Sub quantidade_TextChanged(sender As Object, e As EventArgs) Handles quantidade.TextChanged
    End Sub

    ''' <summary>
    ''' A non-empty search text filters trecebermercadorias by product. An empty text skips the
    ''' fill, but the row-count check still runs on whatever the grid holds. When rows are found,
    ''' the search strip and Label13 are hidden and the focus moves to DataGridView1.
    ''' </summary>
    Private Sub FillByProdToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByProdToolStripButton.Click
        If ProdutorecebidoToolStripTextBox.Text = "" Then
        Else : TrecebermercadoriasDataGridView.Visible = True
            Label5.Visible = True
            GroupBox2.Visible = True
            Label7.Visible = False
            Try
                Me.TrecebermercadoriasTableAdapter.FillByProd(Me.SistemaDataSet.trecebermercadorias, ProdutorecebidoToolStripTextBox.Text)
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try
        End If

        If TrecebermercadoriasDataGridView.RowCount < 1 Then
            MsgBox("Nenhum Produto Foi Localizado!", vbInformation, "Zenretor Sistema de Gerenciamento")


        Else
            FillByProdToolStrip.Visible = False
            Label13.Visible = False
            DataGridView1.Visible = True
            DataGridView1.Select()
            DataGridView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Reloads every row of trecebermercadorias, dropping any filter, and clears the search box for
    ''' a new term.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.ProdutorecebidoToolStripTextBox.Text = ""
        Me.ProdutorecebidoToolStripTextBox.Select()
        Me.ProdutorecebidoToolStripTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Enter repeats the search button's steps. F1 reloads the full table, hides the search strip
    ''' and the grid, and returns the focus to the code box.
    ''' </summary>
    Private Sub ProdutorecebidoToolStripTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles ProdutorecebidoToolStripTextBox.KeyDown
        If (e.KeyCode = Keys.Enter) Then

            If ProdutorecebidoToolStripTextBox.Text = "" Then
            Else : TrecebermercadoriasDataGridView.Visible = True
                Label5.Visible = True
                GroupBox2.Visible = True
                Label7.Visible = False
                Try
                    Me.TrecebermercadoriasTableAdapter.FillByProd(Me.SistemaDataSet.trecebermercadorias, ProdutorecebidoToolStripTextBox.Text)
                Catch ex As Exception
                    System.Windows.Forms.MessageBox.Show(ex.Message)
                End Try
            End If

            If TrecebermercadoriasDataGridView.RowCount < 1 Then
                MsgBox("Nenhum Produto Foi Localizado!", vbInformation, "Zenretor Sistema de Gerenciamento")


            Else
                FillByProdToolStrip.Visible = False

                Label13.Visible = False
                DataGridView1.Visible = True
                DataGridView1.Select()
                DataGridView1.Focus()
            End If

        End If
        If (e.KeyCode = Keys.F1) Then
            Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
            FillByProdToolStrip.Visible = False

            Label13.Visible = False
            DataGridView1.Focus()
            DataGridView1.Visible = False
            codigodoproduto.Focus()
        End If
    End Sub

    Private Sub EstabelecimentoTextBox_Click(sender As System.Object, e As System.EventArgs)
        codigodoproduto.Select()
    End Sub

    Private Sub EstabelecimentoTextBox_Enter(sender As Object, e As EventArgs)
        codigodoproduto.Select()
    End Sub

    Private Sub EstabelecimentoTextBox_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button13_Click_1(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Same action as F7 in the code box, with the focus returned to the code box afterwards.
    ''' </summary>
    Private Sub Button13_Click_2(sender As Object, e As EventArgs) Handles Button13.Click
        FormConsultaPreco.ShowDialog()
        codigodoproduto.Focus()


    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub nomedoproduto_TextChanged(sender As Object, e As EventArgs) Handles nomedoproduto.TextChanged

    End Sub
    ''' <summary>
    ''' Same steps as F2 in the code box: open the stock query, then focus quantidade if a code is
    ''' present.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        codigodoproduto.Select()
        codigodoproduto.Focus()
        FormConsultaEstoque.ShowDialog()
        If codigodoproduto.Text = "" Then
            codigodoproduto.Select()
            codigodoproduto.Focus()

        Else
            quantidade.Select()
            quantidade.Focus()

        End If
    End Sub
    ''' <summary>
    ''' Moves the focus to the quantity field.
    ''' </summary>
    Sub preco()

        quantidade.Select()
        quantidade.Focus()

    End Sub
    Sub selcodprod()
        subtotal.Select()
        subtotal.Focus()
    End Sub

    Private Sub Label_23_Click(sender As Object, e As EventArgs) Handles Label_23.Click

    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer_3.Tick

    End Sub

    Private Sub Label_11_Click(sender As Object, e As EventArgs) Handles Label_11.Click

    End Sub

    ''' <summary>
    ''' Label_11 counts down by one per tick. At -1, Fteste2 is shown modelessly, the till is
    ''' disabled, and Label_11 is reloaded with a random value from 100 to 200, since Next excludes
    ''' 201. The timer stays enabled, so a value of 150 brings Fteste2 back 151 ticks later.
    ''' </summary>
    Private Sub Timer_1_Tick(sender As Object, e As EventArgs) Handles Timer_1.Tick

        Label_11.Text = Label_11.Text - 1
        If Label_11.Text = "-1" Then
            Label_11.Text = TimeString
            TimeString.TrimEnd()
            Label_11.Text = "0"

            Fteste2.Show()
            Me.Enabled = False


            Dim rand As New Random
            Dim SoyNumber = rand.Next(100, 201)
            Label_11.Text = SoyNumber


        End If

    End Sub

    ' Fteste2 switches this during its cycle. Under Mono a new value makes the window anew and leaves the old windows
    ' of its controls over the new ones, which then take no click (and Load is raised again); there the value is set
    ' and the window restyled in place, as Mono's own setter does but for making the window anew. Fteste2 shows the
    ' till again just before switching it on, and a window manager under Mono drops the maximized state of a window
    ' hidden meanwhile: it is asked for again.
    Public Shadows Property ShowInTaskbar As Boolean
        Get
            Return MyBase.ShowInTaskbar
        End Get
        Set(value As Boolean)
            ' Type.GetType returns a type here only under the Mono runtime, so any other runtime
            ' takes the plain base setter.
            If Type.GetType("Mono.Runtime") Is Nothing Then
                MyBase.ShowInTaskbar = value
            Else
                GetType(Form).GetField("show_in_taskbar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Me, value)
                UpdateStyles()
                WindowState = FormWindowState.Maximized
            End If
        End Set
    End Property

    Private Sub Label_22_Click(sender As Object, e As EventArgs) Handles Label_22.Click


    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

    End Sub

    ' KeyPreview is on: Ctrl+R, wherever the focus is in the till, opens the database repair (DatabaseSistema).
    Private Sub FormCaixa_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Modifiers must equal Control exactly, so Ctrl+Shift+R does not open the dialog.
        If e.KeyCode = Keys.R And e.Modifiers = Keys.Control Then
            DatabaseSistema.ShowDialog()
        End If
    End Sub
End Class
