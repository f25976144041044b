' Records accounts payable in the tcontas1 table of SistemaDataSet and shows the current month's
' totals for them. Load fills the table, computes the totals, reloads through FillByP and binds
' the expense list read from [Despesas Anuais] over OleDb. Adding a row hides the grid and opens
' GroupBox1, where focus events lead the user through expense, payment form, amount and due date;
' salvar stamps year, month, classification and status and writes the row. Marking the current row
' paid, saving, and the filter buttons each reload the table, and every write is followed by
' recarrega2 and then calcula, so the totals match what the grid shows.
Imports System.Data.OleDb

Public Class fcontasPg

    ''' <summary>
    ''' Binds cmbComponentes to every row of [Despesas Anuais], with the Despesas column as both the
    ''' shown text and the value; any failure is shown in a message box and leaves the combo
    ''' unbound.
    ''' </summary>
    Private Sub carregaCombo()
        Dim reader As OleDbDataReader = Nothing ' objeto para leitura dos dados
        Dim reader2 As OleDbDataReader = Nothing ' objeto para leitura dos dados

        'using para abertura de conexao
        Using conn As OleDbConnection = GetConnection()
            Try

                ' abertura de conexao
                conn.Open()
                Dim consulta As String 'variavel de consulta a ser passada no momento da criação do comando
                Dim comando As OleDbCommand 'instancia para objeto de comando oledb
                Dim adaptador As OleDbDataAdapter 'instancia de adaptador para fill no datatable
                Dim dt As DataTable 'instancia de datatabela que receberá os dados para depois inserir no ComboBox

                consulta = "SELECT * from [Despesas Anuais]" 'consulta
                comando = New OleDbCommand(consulta, conn) 'instanciando comando
                adaptador = New OleDbDataAdapter(comando) 'instanciando adaptador
                dt = New DataTable() 'instanciando DataTable
                adaptador.Fill(dt) 'preenchendo datatable
                cmbComponentes.ValueMember = "Despesas" 'valor que demonstraremos
                cmbComponentes.DisplayMember = "Despesas"
                ' DataSource is set after ValueMember and DisplayMember, so the binding uses the
                ' Despesas column from the start.
                cmbComponentes.DataSource = dt 'passando os dados a combo

            Catch ex As Exception
                MsgBox("Erro: " & ex.Message) 'resgata o erro

            Finally
                conn.Close() 'fecha conexão

            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Validate pushes control values into the bound row, EndEdit commits it, and UpdateAll writes
    ''' it; only then do the reload and the new totals reflect the saved data.
    ''' </summary>
    Private Sub Tcontas1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Tcontas1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
        recarrega2()
        Call calcula()
    End Sub

    Private Sub fcontasPg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub


    Private Sub fcontasPg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The order matters: the grid must hold rows before calcula reads them. Because calcula
        ' runs before recarrega2, the totals shown at start come from the Fill query rather than
        ' FillByP.
        LimitesNaEscala(Me)
        ' Choosing the expense moves to the amount box, still empty: under Mono it could not be left otherwise.
        AceitaVazios(Tcontas1BindingSource)

        Me.Tcontas1DataGridView.Visible = True
        Me.GroupBox1.Visible = False
        ' TextBox1 and TextBox2 hold today's month and year as text; the FillByAbertaAtual
        ' handlers later copy them into the toolstrip filter boxes.
        TextBox1.Text = (DatePart(DateInterval.Month, Today))
        TextBox2.Text = (DatePart(DateInterval.Year, Today))
        Me.Tcontas1TableAdapter.Fill(Me.SistemaDataSet.tcontas1)
        Call calcula()
        Call recarrega2()
        Call carregaCombo()
    End Sub

    ''' <summary>
    ''' Makes three passes over the grid rows, keeping only rows whose DataGridViewTextBoxColumn10
    ''' equals today's year and DataGridViewTextBoxColumn11 equals today's month, and adds up
    ''' DataGridViewTextBoxColumn5. It formats the sums in the current culture's currency. For
    ''' example, this month's rows of 100 "Aberto" and 50 "Pago" give TextBox3 150, TextBox4 100 and
    ''' TextBox5 50. A row with any other status counts only in TextBox3.
    ''' </summary>
    Private Sub calcula()
        Dim ma1 As String = (DatePart(DateInterval.Month, Today))
        Dim anonovo1 As String = (DatePart(DateInterval.Year, Today))

        Dim total1 As Decimal
        For Each row As DataGridViewRow In Me.Tcontas1DataGridView.Rows
            ' Year and month are compared as strings against untyped cell values, so the
            ' comparison is late-bound.
            If row.Cells("DataGridViewTextBoxColumn10").Value = anonovo1 And row.Cells("DataGridViewTextBoxColumn11").Value = ma1 Then
                total1 += row.Cells("DataGridViewTextBoxColumn5").Value
            End If
        Next
        TextBox3.Text = total1.ToString("C")

        Dim ma2 As String = (DatePart(DateInterval.Month, Today))
        Dim anonovo2 As String = (DatePart(DateInterval.Year, Today))

        Dim total2 As Decimal
        For Each row As DataGridViewRow In Me.Tcontas1DataGridView.Rows
            If row.Cells("DataGridViewTextBoxColumn2").Value = "Aberto" And row.Cells("DataGridViewTextBoxColumn10").Value = anonovo2 And row.Cells("DataGridViewTextBoxColumn11").Value = ma2 Then
                total2 += row.Cells("DataGridViewTextBoxColumn5").Value
            End If
        Next
        TextBox4.Text = total2.ToString("C")

        Dim ma As String = (DatePart(DateInterval.Month, Today))
        Dim anonovo As String = (DatePart(DateInterval.Year, Today))


        Dim total As Decimal
        For Each row As DataGridViewRow In Me.Tcontas1DataGridView.Rows
            If row.Cells("DataGridViewTextBoxColumn2").Value = "Pago" And row.Cells("DataGridViewTextBoxColumn10").Value = anonovo And row.Cells("DataGridViewTextBoxColumn11").Value = ma Then
                total += row.Cells("DataGridViewTextBoxColumn5").Value
            End If
        Next
        TextBox5.Text = total.ToString("C")
    End Sub

    Private Sub ComboFormaPagamento_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFormaPagamento.GotFocus
        ' Opening the list on focus lets the user pick a payment form without clicking the arrow.
        ComboFormaPagamento.DroppedDown = True
    End Sub

    Private Sub cmbComponentes_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbComponentes.GotFocus
        cmbComponentes.DroppedDown = True
    End Sub

    Private Sub cmbComponentes_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbComponentes.LostFocus
        ' The LostFocus handlers chain focus from cmbComponentes to ComboFormaPagamento to
        ' ValorliquidoTextBox, which sets the order of entry.
        ComboFormaPagamento.Select()
    End Sub

    Private Sub ComboFormaPagamento_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFormaPagamento.LostFocus
        ValorliquidoTextBox.Select()
    End Sub

    ''' <summary>
    ''' Saves the new payable only when the due-date picker's check box is ticked; otherwise it
    ''' warns and puts focus back on the picker.
    ''' </summary>
    Private Sub salvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salvar.Click

        If Me.VencimentoDateTimePicker.Checked = True Then
            Me.salvar.Enabled = False
            Me.Button1.Enabled = True
            Me.GroupBox1.Visible = False
            Me.Tcontas1DataGridView.Location = New System.Drawing.Point(12, 102)
            Dim datinha As String
            datinha = Me.datinha.Text()
            Me.cmbComponentes.Text = Me.cmbComponentes.Text
            ' The picker text is restored from datinha, which
            ' VencimentoDateTimePicker_ValueChanged keeps in step with the picker.
            Me.VencimentoDateTimePicker.Text = datinha
            Dim dates As Date
            dates = (CDate(Me.VencimentoDateTimePicker.Text()))
            Dim datas As Date
            datas = dates

            ' Year and month are split from the due date into Forma1 and Forma2, so a due date in
            ' March gives Forma2 "3". Every new payable starts as "A Pagar" / "Aberto".
            Forma1TextBox.Text = DatePart(DateInterval.Year, datas)
            Forma2TextBox.Text = DatePart(DateInterval.Month, datas)
            ClassificacaoTextBox.Text = "A Pagar"
            SituacaoTextBox.Text = "Aberto"

            ' Non-numeric amount text makes CDec throw here, before anything is written.
            Dim valor = CDec(Me.ValorliquidoTextBox.Text())
            Me.Validate()
            GravaCampos(Me.Tcontas1BindingSource)
            Me.Tcontas1BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            MsgBox("Conta A Pagar Cadastrada com Sucesso." & Chr(10) & Chr(10) & "Veja os Dados:" & Chr(10) & "Descrição da Conta: " & Me.cmbComponentes.Text() & Chr(10) & "Tipo / Status: A Pagar (Em Aberto)" & Chr(10) & "Data de Vencimento: " & Me.VencimentoDateTimePicker.Text() & Chr(10) & "Valor a Pagar: " & valor.ToString("C"), MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

            ' Re-enables the report, pay, filter and Button2 controls that
            ' BindingNavigatorAddNewItem_Click disabled.
            ToolStripButton1.Enabled = True
            ToolStripButton2.Enabled = True
            ToolStripButton3.Enabled = True
            Button2.Enabled = True


            Call recarrega2()
            Call calcula()
            ' verifica runs last; with GroupBox1 hidden it leaves salvar disabled until the next
            ' new entry.
            Call verifica()



        Else
            MsgBox("Por ""Medida de Segurança,"" Informe Uma Data Para o Vencimento, ou Marque a Caixa de Confirmação da Data de Vencimento Antes de Proseguir.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            Me.VencimentoDateTimePicker.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the tcontas1 rows with the FillByP query. Errors are shown and not rethrown, so
    ''' callers still go on to calcula.
    ''' </summary>
    Private Sub recarrega2()
        Try
            Me.Tcontas1TableAdapter.FillByP(Me.SistemaDataSet.tcontas1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub DescricaoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DescricaoTextBox.TextChanged

            ' Every change to the description, including the one
            ' cmbComponentes_SelectedIndexChanged makes, sets the classification to "A Pagar".
            Me.ClassificacaoTextBox.Text = "A Pagar"

    End Sub


    ''' <summary>
    ''' Saves any pending edits, reloads and recalculates, then closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.GroupBox1.Visible = False
        Me.Tcontas1DataGridView.Location = New System.Drawing.Point(12, 102)
        Me.Validate()
        Me.Tcontas1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
        Call recarrega2()
        Call calcula()
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Opens relatorioDetalhado modally, so this form waits until the report closes.
        relatorioDetalhado.ShowDialog()


    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' The grid is pushed far off screen while GroupBox1 is shown; salvar, Button1 and Button2
        ' put it back at (12, 102).
        Me.Tcontas1DataGridView.Location = New System.Drawing.Point(-1981, 90)
        GroupBox1.Visible = True
        ' The picker starts at Today and datinha mirrors that text, so salvar has a date to read
        ' back.
        Me.VencimentoDateTimePicker.Text = Today
        datinha.Text = VencimentoDateTimePicker.Text
        ComboFormaPagamento.Visible = True
        cmbComponentes.Visible = True
        ' The lists start without a choice, so the choice made raises SelectedIndexChanged, which copies it into the row.
        cmbComponentes.SelectedIndex = -1
        ComboFormaPagamento.SelectedIndex = -1
        cmbComponentes.Select()
        ' BeginInvoke queues mostraNovaConta, so it runs only after this handler returns and the
        ' pending messages are processed.
        Me.BeginInvoke(New MethodInvoker(AddressOf mostraNovaConta))

        ' salvar stays off until ValorliquidoTextBox_TextChanged sees text in the amount.
        Me.salvar.Enabled = False
        Me.Button1.Enabled = False

        Me.ToolStripButton1.Enabled = False
        Me.ToolStripButton2.Enabled = False
        Me.ToolStripButton3.Enabled = False
        Me.Button2.Enabled = False
        ' Button2, shown after a payment, sits over salvar.
        Me.Button2.Visible = False

    End Sub

    ''' <summary>
    ''' Runs after the navigator's AddNew, which under Mono leaves the position on the old row: the entry moves to
    ''' the new row and shows its fields. A blank due date can't be shown in the picker; it keeps Today.
    ''' </summary>
    Private Sub mostraNovaConta()
        Try
            ' A failed MoveLast is ignored, so LeCampos still runs on whatever row is current.
            Me.Tcontas1BindingSource.MoveLast()
        Catch
        End Try
        LeCampos(Me.Tcontas1BindingSource)
    End Sub

    ''' <summary>
    ''' Enables salvar and Button1 only when the amount has text; salvar also needs GroupBox1
    ''' visible. With an amount and a hidden group, Button1 is on and salvar is off.
    ''' </summary>
    Private Sub verifica()

        If Me.ValorliquidoTextBox.Text = "" Then
            Me.salvar.Enabled = False
            Me.Button1.Enabled = False

        Else
            Me.salvar.Enabled = True
            Me.Button1.Enabled = True

        End If

        If Me.GroupBox1.Visible = False Then
            Me.salvar.Enabled = False
        End If

    End Sub

    Private Sub cmbComponentes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbComponentes.SelectedIndexChanged
        ' Copying the choice into DescricaoTextBox also sets the classification through its
        ' TextChanged handler.
        Me.DescricaoTextBox.Text = Me.cmbComponentes.Text
        ValorliquidoTextBox.Select()
    End Sub

    Private Sub ValorliquidoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValorliquidoTextBox.TextChanged
        ' Each edit of the amount sets salvar and the picker together. Non-empty text also unticks
        ' the picker, so the user has to confirm the due date again, which salvar requires.
        If Me.ValorliquidoTextBox.Text = "" Then

            Me.salvar.Enabled = False
            Me.VencimentoDateTimePicker.Enabled = False


        Else

            Me.salvar.Enabled = True
            Me.VencimentoDateTimePicker.Enabled = True
            Me.VencimentoDateTimePicker.Checked = False

        End If
    End Sub

    Private Sub ComboFormaPagamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFormaPagamento.SelectedIndexChanged

        Me.FormaPagamentoTextBox.Text = Me.ComboFormaPagamento.Text

    End Sub


    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        ' Without a current row there is nothing to mark as paid.
        If Me.Tcontas1DataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If

        If Me.Tcontas1DataGridView.CurrentRow.Cells(1).Value <> "Pago" Then
            ' Cell 5 takes the value in cell 4 and cell 1 becomes "Pago"; the row is then written
            ' right away.
            Me.Tcontas1DataGridView.CurrentRow.Cells(5).Value = Me.Tcontas1DataGridView.CurrentRow.Cells(4).Value
            Me.Tcontas1DataGridView.CurrentRow.Cells(1).Value = "Pago"
            Me.Button2.Visible = True
            ' The amount is converted only to format it as currency in the message.
            Dim debitinha = CDbl(Me.Tcontas1DataGridView.CurrentRow.Cells(4).Value)
            MsgBox("Você Informou o Pagamento da Conta """ & Me.Tcontas1DataGridView.CurrentRow.Cells(2).Value & """ no" & Chr(10) & "Valor de: " & debitinha.ToString("C") & Chr(10) & Chr(10) + "O Valor de " & debitinha.ToString("C") & " Foi Retirado do Saldo em Caixa.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            Me.Validate()
            Me.Tcontas1BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

            Call recarrega2()
            Call calcula()
        Else

            MsgBox("Esta Conta Não Aparece Como Aberta no Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")


        End If

        Call verifica()
        ' After either branch Button1 is forced on, overriding what verifica set when the amount
        ' is empty.
        Me.Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes pending edits, hides itself, puts the grid back in view, reloads and recalculates;
    ''' salvar ends up off.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Button2.Visible = False
        Me.Button1.Enabled = True
        Me.Validate()
        Me.Tcontas1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
        Me.Tcontas1DataGridView.Location = New System.Drawing.Point(12, 102)
        Call recarrega2()
        Call calcula()
        Me.salvar.Enabled = False
    End Sub

    Private Sub VencimentoDateTimePicker_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VencimentoDateTimePicker.LostFocus

        Dim resp1 As Boolean
        ' A non-numeric amount is reset to "0". That assignment fires
        ' ValorliquidoTextBox_TextChanged, which re-enables salvar and unticks the picker before
        ' the message appears.
        resp1 = (IsNumeric(ValorliquidoTextBox.Text))

        If resp1 = True Then
            Me.ValorliquidoTextBox.Text = ValorliquidoTextBox.Text()
            Me.ObservacoesTextBox.Select()
        Else
            Me.ValorliquidoTextBox.Text = "0"
            MsgBox("Você Informou Um Valor Não Numérico. Corrija, Por Favor.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            Me.ValorliquidoTextBox.SelectAll()
        End If

    End Sub

    Private Sub VencimentoDateTimePicker_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VencimentoDateTimePicker.TextChanged
        ' Any change to the date text sends focus to the observations box.
        Me.ObservacoesTextBox.Select()

    End Sub


    Private Sub VencimentoDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VencimentoDateTimePicker.ValueChanged
        ' datinha keeps the picker's text so salvar can restore it before saving.
        datinha.Text = VencimentoDateTimePicker.Text
        Me.ObservacoesTextBox.Select()


    End Sub

    Private Sub ComboFormaPagamento_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboFormaPagamento.TextChanged
        ' Any typing in the payment combo moves focus to the amount.
        Me.ValorliquidoTextBox.Select()
    End Sub

    Private Sub FillBySituaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Reloads tcontas1 through the FillBySitua query; errors are shown only as a message.
            Me.Tcontas1TableAdapter.FillBySitua(Me.SistemaDataSet.tcontas1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Filters the grid with FillBySitua and enables the pay button only when at least one row
    ''' comes back; salvar is turned off both before and after the reload.
    ''' </summary>
    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.salvar.Enabled() = False
        Try
            Me.Tcontas1TableAdapter.FillBySitua(Me.SistemaDataSet.tcontas1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If Tcontas1DataGridView.RowCount < 1 Then
            ToolStripButton2.Enabled = False
        Else
            ToolStripButton2.Enabled = True
        End If
        Me.salvar.Enabled() = False
    End Sub

    Private Sub FillByAbertaAtualToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByAbertaAtualToolStripButton.Click
        ' Today's month from TextBox1 goes into Forma2 and the year from TextBox2 into Forma1. The
        ' month is cast to Integer?, so non-numeric text throws inside the Try and is shown as a
        ' message.
        Me.Forma2ToolStripTextBox.Text() = Me.TextBox1.Text()
        Me.Forma1ToolStripTextBox.Text() = Me.TextBox2.Text()
        Try
            Me.Tcontas1TableAdapter.FillByAbertaAtual(Me.SistemaDataSet.tcontas1, CType(Me.Forma2ToolStripTextBox.Text, Integer?), Me.Forma1ToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same current-month filter as FillByAbertaAtualToolStripButton_Click, and it also enables the
    ''' pay button only when rows come back.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.salvar.Enabled() = False
        Me.Forma2ToolStripTextBox.Text() = Me.TextBox1.Text()
        Me.Forma1ToolStripTextBox.Text() = Me.TextBox2.Text()
        Try
            Me.Tcontas1TableAdapter.FillByAbertaAtual(Me.SistemaDataSet.tcontas1, CType(Me.Forma2ToolStripTextBox.Text, Integer?), Me.Forma1ToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If Tcontas1DataGridView.RowCount < 1 Then
            ToolStripButton2.Enabled = False
        Else
            ToolStripButton2.Enabled = True
        End If

        Me.salvar.Enabled() = False
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Tcontas1DataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Tcontas1DataGridView.CellContentClick

    End Sub
End Class
