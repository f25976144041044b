Public Class frmAdm

    Private Sub frmAdm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Inicialmente oculta o label que exibe o tempo limite do Sistema
        Label24.Visible = False
        Label23.Visible = False

        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
        Me.TfuncionariosTableAdapter.Fill(Me.SistemaDataSet.tfuncionarios)
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.ConfTableAdapter.Fill(Me.SistemaDataSet.conf)
        Me.Conf1TableAdapter.Fill(Me.SistemaDataSet.conf1)
        calcularColunasEstoque()

        lblLogin.Text = "Usuário: " & StrConv(strLogin, VbStrConv.ProperCase)
        ToolTip1.SetToolTip(Panel6, "Clique Aqui Para Abrir o Caixa (PDV).")

        Dim r As New Random()
        Me.Label11.Text = r.Next(60, 186)
        ' 900 is the start of the session countdown that Timer2 runs down, as in FormCaixa.
        Me.Label22.Text = 900
    End Sub

    ' Mono's TabControl gives its pages its display area whenever its font is set, also before it has a window; the designer
    ' sets the font before the size, so the pages were at Mono's default 200x100 when they resumed their layout, and Mono
    ' anchors a page's controls to its size at that moment. The pages get their designer size back with the control's size.
    Private pageSize As Size

    Private Sub TabControl1_FontChanged(sender As Object, e As EventArgs) Handles TabControl1.FontChanged
        pageSize = TabPage1.Size
    End Sub

    Private Sub TabControl1_Resize(sender As Object, e As EventArgs) Handles TabControl1.Resize
        For Each p As TabPage In TabControl1.TabPages
            p.Size = pageSize
        Next
    End Sub

    ' A top-level form gets no Enter event of its own; Activated is raised each time it comes back to the front.
    Private Sub frmAdm_Enter(sender As Object, e As EventArgs) Handles Me.Enter, Me.Activated
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
        Me.TfuncionariosTableAdapter.Fill(Me.SistemaDataSet.tfuncionarios)
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.Conf1TableAdapter.Fill(Me.SistemaDataSet.conf1)
        calcularColunasEstoque()
    End Sub

    ' frmLogin, the application's main form, is only hidden after login: closing it ends the program. Closes made
    ' from code (formrestart2 before Application.Restart, formrestart22 after starting the restore loader) go on.
    Private Sub frmAdm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        frmLogin.Close()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Label22.Text = Label22.Text - 1

        If (Label22.Text = 897) Then
            MsgBox("Este Sistema é uma cópia de Testes. Por isso, a cada vez que for iniciado, funcionará por apenas 15 minutos." & Chr(10) &
                   " Compre o Sistema para retirar as limitações.", vbInformation, "Zenretor - Sistema de Gerenciamento")
        End If

        If (Label22.Text = 60) Then
            MsgBox("Caso exista venda aberta, você tem 60 segundos para concluir." & Chr(10) &
                   "O Sistema fechará após 60 segundos!", vbInformation, "Zenretor - Sistema de Gerenciamento")
            Label23.Visible = True
            Label24.Visible = True
            Label23.Text = 60
            Timer3.Start()
        End If

        If (Label22.Text = "-1") Then
            Label22.Text = Microsoft.VisualBasic.TimeString
            Microsoft.VisualBasic.TimeString.TrimEnd()
            Label22.Text = "0"
        End If
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Label23.Text = Label23.Text - 1

        If (Label23.Text = "-1") Then
            Label23.Text = Microsoft.VisualBasic.TimeString
            Microsoft.VisualBasic.TimeString.TrimEnd()
            Label23.Text = "0"

            End
        End If
    End Sub

    Private Sub EnderecoLabel_Click(sender As Object, e As EventArgs)

    End Sub

    ' Totals of the stock tab, from the rows of trecebermercadorias that this form holds.
    Public Sub calcularColunasEstoque()
        Dim unidades, baixas As Double
        Dim valorCompra, valorVenda, valorBaixas As Decimal
        For Each row As DataRow In Me.SistemaDataSet.trecebermercadorias.Rows
            If Not IsDBNull(row("quantdadeestoque")) Then
                unidades += row("quantdadeestoque")
                If Not IsDBNull(row("precocompra")) Then valorCompra += row("precocompra") * row("quantdadeestoque")
                If Not IsDBNull(row("precovenda")) Then valorVenda += row("precovenda") * row("quantdadeestoque")
            End If
            If Not IsDBNull(row("baixa")) Then
                baixas += row("baixa")
                If Not IsDBNull(row("precocompra")) Then valorBaixas += row("baixa") * row("precocompra")
            End If
        Next
        TextBox4.Text = Me.SistemaDataSet.trecebermercadorias.Rows.Count
        TextBox3.Text = unidades
        TextBox1.Text = valorCompra.ToString("C")
        TextBox2.Text = valorVenda.ToString("C")
        TextBox7.Text = baixas
        TextBox8.Text = valorBaixas.ToString("C")
    End Sub

    'Usuários
    Private Sub teste_Click(sender As Object, e As EventArgs) Handles teste.Click
        cadastro.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        feditar.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        fexcluir.ShowDialog()
    End Sub

    'Funcionários
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        funcCadastro.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        funcieditar.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        funciexcluir.ShowDialog()
    End Sub

    'Fornecedores
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        frmFornecedores.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        frmFornecEd.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        frmFornecEx.ShowDialog()
    End Sub

    'Estoque
    Private Sub btnestoque_Click(sender As Object, e As EventArgs) Handles btnestoque.Click
        festoque.ShowDialog()
    End Sub

    Private Sub btnpesquisa_Click(sender As Object, e As EventArgs) Handles btnpesquisa.Click
        festoqueNativo.Show()
    End Sub

    Private Sub btnproduto_Click(sender As Object, e As EventArgs) Handles btnproduto.Click
        produtoEd.ShowDialog()
    End Sub

    Private Sub btnBaixaEstoque_Click(sender As Object, e As EventArgs) Handles btnBaixaEstoque.Click
        produto.ShowDialog()
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        impressao.Show()
    End Sub

    'Financeiro
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        fcontasPg.Show()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click, Button15.Click
        relatorioDetalhado.Show()
    End Sub

    Private Sub btnContasR_Click(sender As Object, e As EventArgs) Handles btnContasR.Click, Button14.Click
        fcontasRelatorioReceber2.Show()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click, Button13.Click, Button20.Click
        relatorioaReceber.Show()
    End Sub

    Private Sub btncartao_Click(sender As Object, e As EventArgs) Handles btncartao.Click
        fcartao.Show()
    End Sub

    'Configurações
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        conf1.Show()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        formback.Show()
    End Sub

    'Abre o PDV
    Private Sub Panel6_Click(sender As Object, e As EventArgs) Handles Panel6.Click
        FormCaixa.Show()
    End Sub

End Class
