''' <summary>
''' Records received goods into the trecebermercadorias table. The form always keeps a blank new row
''' on its binding source, and the user types into the bound boxes. salvar checks the required
''' fields, works out a validity status and the stock quantity, then writes every pending dataset
''' change through TableAdapterManager. After each save, recarrega reloads the data, appends a fresh
''' blank row and resets the dates. Closing the form refills frmAdm's receipt and user tables and
''' calls its calcularColunasEstoque so that form sees the new stock. The save button stays disabled
''' until the sale-price box is entered.
''' </summary>
Public Class festoque

    ''' <summary>
    ''' Has no Handles clause, so nothing in this class attaches it to an event; if run, it commits
    ''' the current edit and writes all pending changes.
    ''' </summary>
    Private Sub TrecebermercadoriasBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs)
        Me.Validate()
        Me.TrecebermercadoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub
    ''' <summary>
    ''' Each time the form is entered, the purchase date is reset to today and validity to 365 days
    ''' later, overwriting whatever the user typed or picked.
    ''' </summary>
    Private Sub festoque_Enter(sender As Object, e As EventArgs) Handles Me.Enter
        DatacompraTextBox.Text = Today
        ValidadeTextBox.Text = DateAdd(DateInterval.Day, 365, Today)
    End Sub

    ''' <summary>
    ''' Reloads this form's and frmAdm's tables from the database before the stock columns are
    ''' recalculated; recarrega then appends another blank row to this form.
    ''' </summary>
    Private Sub festoque_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)

        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)

        frmAdm.calcularColunasEstoque()
        recarrega()

    End Sub

    Private Sub festoque_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Called with the binding source before any Fill, so whatever it configures is in place
        ' for the rows loaded below.
        AceitaVazios(TrecebermercadoriasBindingSource)

        'carrega dados dos fornecedores cadastrados
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)

        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)

        'carrega dados dos recebimentos de mercadorias
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        ' Appends a blank receipt row for the bound text boxes, so on load the user types into a
        ' new record rather than editing an existing one.
        TrecebermercadoriasBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row.
        TrecebermercadoriasBindingSource.MoveLast()

        ProdutorecebidoTextBox.Select()

        ' The grid stays disabled and the id is drawn faint until a save succeeds, and salvar
        ' stays off until PrecovendaTextBox_Enter turns it on.
        TrecebermercadoriasDataGridView.Enabled = False
        IdprodutoTextBox.ForeColor = Color.LightSkyBlue
        salvar.Enabled = False

        ' Shows that column in the culture's short date pattern; the lookup throws if no column
        ' has this name.
        TrecebermercadoriasDataGridView.Columns("DataGridViewTextBoxColumn9").DefaultCellStyle.Format = "d"

        DatacompraTextBox.Text = Today
        ValidadeTextBox.Text = DateAdd(DateInterval.Day, 365, Today)

    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order (quantity, product name, barcode, purchase price, sale
    ''' price) and stops at the first empty one, showing a message and focusing it; nothing is saved
    ''' in that case.
    ''' </summary>
    Private Sub salvar_Click(sender As System.Object, e As System.EventArgs) Handles salvar.Click

        If QuantidadecompradaTextBox.Text = "" Then
            MsgBox("Erro! O Produto Não Foi Inserido no Sistema Por Faltar Dados Digitados." & vbLf & "Informe a Quantidade Comprada.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            QuantidadecompradaTextBox.Select()

        ElseIf ProdutorecebidoTextBox.Text = "" Then
            MsgBox("Erro! O Produto Não Foi Inserido no Sistema Por Faltar Dados Digitados." & vbLf & "Informe o Nome do Produto.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            ProdutorecebidoTextBox.Select()

        ElseIf CodbarrasTextBox.Text = "" Then
            MsgBox("Erro! O Produto Não Foi Inserido no Sistema Por Faltar Dados Digitados." & vbLf & "Informe o Código de Barras.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            CodbarrasTextBox.Select()

        ElseIf PrecocompraTextBox.Text = "" Then
            MsgBox("Erro! O Produto Não Foi Inserido no Sistema Por Faltar Dados Digitados." & vbLf & "Informe o Preço de Compra.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            PrecocompraTextBox.Select()

        ElseIf PrecovendaTextBox.Text = "" Then
            MsgBox("Erro! O Produto Não Foi Inserido no Sistema Por Faltar Dados Digitados." & vbLf & "Informe o Preço de Venda.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            PrecovendaTextBox.Select()

        Else

            ' These changes happen before the quantity check, so they remain even when the save
            ' below is refused.
            IdprodutoTextBox.ForeColor = Color.MediumBlue
            TrecebermercadoriasDataGridView.Enabled = True

            Dim dataCompra As Date
            Dim dataValidade As Date
            Dim hoje As Date
            Dim dias As Long

            ' The implicit String-to-Date conversions use the current culture and throw if a box
            ' holds text that is not a date.
            dataCompra = DatacompraTextBox.Text
            dataValidade = ValidadeTextBox.Text
            ' Now includes the time; turning its short date string back into a Date leaves
            ' midnight today, so the comparisons below ignore the time of day.
            hoje = Now()
            hoje = hoje.ToShortDateString
            FornecedorTextBox.Text = ComboBox1.Text
            BaixaTextBox.Text = "0"

            ' Example: validity 10 days after today gives dias = 10 and the status "10  Dias";
            ' validity equal to today gives "Acaba Hoje"; any earlier date gives "Fora da
            ' Validade".
            If dataValidade > hoje Then
                dias = DateDiff(DateInterval.Day, hoje, dataValidade)
                StatusTextBox.Text = dias.ToString + "  Dias"
                ' Sets the picker's text to its own short date; if that changes its value,
                ' ValidadeDateTimePicker_ValueChanged copies the picker text into ValidadeTextBox.
                ValidadeDateTimePicker.Text = ValidadeDateTimePicker.Value.ToShortDateString
            ElseIf dataValidade = hoje Then
                StatusTextBox.Text = "Acaba Hoje"
            Else
                StatusTextBox.Text = "Fora da Validade"
            End If


            ' The comparison and the subtraction rely on implicit numeric conversion, so both
            ' quantity boxes must hold numbers; a quantity of zero or less skips saving. Example:
            ' 12 bought minus 0 sold gives a stock of 12.
            If QuantidadecompradaTextBox.Text > 0 Then
                QuantdadeestoqueTextBox.Text = QuantidadecompradaTextBox.Text - QuantidadevendidaTextBox.Text
                ' Validate and EndEdit push the control values into the new row, with GravaCampos
                ' getting the binding source in between. UpdateAll then writes the changes to the
                ' database before frmAdm recalculates its stock columns.
                Me.Validate()
                GravaCampos(Me.TrecebermercadoriasBindingSource)
                Me.TrecebermercadoriasBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
                frmAdm.calcularColunasEstoque()
                MsgBox("Sucesso! Este Produto Agora Está Ativo no Sistema. Conforme os Dados Informados, o Produto Tem " + StatusTextBox.Text + " de Validade.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                DatacompraTextBox.Text = Today
                ValidadeTextBox.Text = DateAdd(DateInterval.Day, 365, Today)
                ' Reloads the data and adds the next blank row so another receipt can be entered
                ' at once.
                recarrega()
            Else
                MsgBox("Erro! O Produto Não Foi Inserido no Sistema. Verifique os Dados Digitados.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Readies the form for the next entry: it reloads suppliers and receipts, adds and focuses a
    ''' new blank row, disables the grid, recalculates frmAdm's stock columns and restores the
    ''' default dates. It leaves salvar as it is, so after the first save the button stays enabled.
    ''' </summary>
    Private Sub recarrega()

        'carrega dados dos fornecedores cadastrados
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)

        'carrega dados dos recebimentos de mercadorias
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        TrecebermercadoriasBindingSource.AddNew()
        ' Under Mono AddNew leaves the position on the old row.
        TrecebermercadoriasBindingSource.MoveLast()

        ProdutorecebidoTextBox.Select()

        TrecebermercadoriasDataGridView.Enabled = False
        IdprodutoTextBox.ForeColor = Color.LightSkyBlue

        frmAdm.calcularColunasEstoque()

        DatacompraTextBox.Text = Today
        ValidadeTextBox.Text = DateAdd(DateInterval.Day, 365, Today)

    End Sub

    Private Sub recarrega1()

        'carrega dados dos fornecedores cadastrados
        Me.TfornecedoresTableAdapter.Fill(Me.SistemaDataSet.tfornecedores)

        'carrega dados dos recebimentos de mercadorias
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        TrecebermercadoriasBindingSource.AddNew()

        ProdutorecebidoTextBox.Select()

        TrecebermercadoriasDataGridView.Enabled = False
        IdprodutoTextBox.ForeColor = Color.LightSkyBlue

        QuantidadecompradaTextBox.Text = 0

        frmAdm.calcularColunasEstoque()

        DatacompraTextBox.Text = Today
        ValidadeTextBox.Text = DateAdd(DateInterval.Day, 365, Today)

    End Sub

    ''' <summary>
    ''' Refreshes this form and frmAdm, then closes; festoque_FormClosing then runs the same
    ''' refreshes again and calls recarrega.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Me.TrecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)

        frmAdm.TrecebermercadoriasTableAdapter.Fill(frmAdm.SistemaDataSet.trecebermercadorias)
        frmAdm.UsuariosTableAdapter.Fill(frmAdm.SistemaDataSet.usuarios)

        frmAdm.calcularColunasEstoque()

        Me.Close()

    End Sub

    Private Sub StatusTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles StatusTextBox.TextChanged

    End Sub

    Private Sub TrecebermercadoriasDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TrecebermercadoriasDataGridView.CellContentClick

    End Sub
    Private Sub EmpresaComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub
    Private Sub QuantidadecompradaTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles QuantidadecompradaTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' The sale price is the last required field. Entering it fills any empty date box with its
    ''' default and sets the sold quantity to 0, so the subtraction in salvar gets a number, then
    ''' enables salvar.
    ''' </summary>
    Private Sub PrecovendaTextBox_Enter(sender As System.Object, e As System.EventArgs) Handles PrecovendaTextBox.Enter
        If DatacompraTextBox.Text = "" Then DatacompraTextBox.Text = Today
        If ValidadeTextBox.Text = "" Then ValidadeTextBox.Text = DateAdd(DateInterval.Day, 365, Today)
        QuantidadevendidaTextBox.Text = 0
        salvar.Enabled = True
    End Sub

    Private Sub PrecovendaTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PrecovendaTextBox.TextChanged

    End Sub
    ''' <summary>
    ''' Copies the picker's displayed text, not its Value, so salvar later parses this text back
    ''' into a Date.
    ''' </summary>
    Private Sub DatacompraDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DatacompraDateTimePicker.ValueChanged
        DatacompraTextBox.Text = DatacompraDateTimePicker.Text
    End Sub

    ''' <summary>
    ''' Keeps ValidadeTextBox in step with the picker's displayed text, which salvar later parses as
    ''' the validity date.
    ''' </summary>
    Private Sub ValidadeDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles ValidadeDateTimePicker.ValueChanged
        ValidadeTextBox.Text = ValidadeDateTimePicker.Text
    End Sub

    Private Sub QuantidadevendidaTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles QuantidadevendidaTextBox.TextChanged

    End Sub

    Private Sub PrecocompraTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PrecocompraTextBox.TextChanged

    End Sub

    Private Sub CodbarrasTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles CodbarrasTextBox.TextChanged

    End Sub
End Class
