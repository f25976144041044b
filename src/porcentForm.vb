''' <summary>
''' Lets the cashier apply a discount to the current sale on FormCaixa, either as a fixed amount or
''' as a percentage. The resulting discount, rate and new total are written back into FormCaixa's
''' labels. Loading the form stops FormCaixa.Timer_1, and closing it restarts the timer and calls
''' ListBox1novo, so the timer is paused only while this dialog is open. F1 and F4 pressed on the
''' form, the group box or either button lead to porvalor or portaxa, and Escape on the group box or
''' a button zeroes the discount and rate fields and closes the form. Both discount routines close
''' this form, show a summary message and then open fecharVenda2 modally.
''' </summary>
Public Class porcentForm

    Private Sub porcentForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        FormCaixa.Timer_1.Start()
        FormCaixa.ListBox1novo()
    End Sub

    Private Sub porcentForm_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Draws a solid red border around the client area on every repaint.
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
    End Sub
    Public Sub btntaxa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntaxa.Click
        portaxa()
    End Sub

    Private Sub porcentForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 applies a fixed-amount discount and F4 applies a percentage discount.
        If e.KeyCode = Keys.F1 Then : porvalor()
        End If
        If e.KeyCode = Keys.F4 Then : portaxa()
        End If
    End Sub

    Private Sub porcentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        FormCaixa.Timer_1.Stop()
        ' Focus goes to GroupBox1 so that its KeyDown handler receives F1, F4 and Escape.
        GroupBox1.Select()
        GroupBox1.Focus()
    End Sub
    Public Sub btnvalor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvalor.Click
        porvalor()
    End Sub
    Private Sub porvalor()

        Dim formavalortotal, totalstring, apagarcomdescontoatual As String
        Dim formadescontoaplicado As Double
        Dim totaldouble1, totaldouble2 As Double
        Dim porcentagem As String
        Dim valor2 As String = InputBox("Insira o Valor do Desconto ao Cliente." + ChrW(10) + "(Apenas números, sem o símbolo de R$).", "Sistema de Gerenciamento - Desconto por Valor Fixo")

        ' Empty, non-numeric or zero input all become 0, so no discount is applied. Any other
        ' amount is subtracted from the subtotal, so somado 100 with input 15 gives
        ' formavalortotal 85.
        If valor2 = "" Then
            valor2 = 0
            formavalortotal = valor2
        ElseIf (Not IsNumeric(valor2)) Then
            valor2 = 0
            formavalortotal = valor2
        ElseIf (valor2 = 0) Then
            valor2 = 0
            formavalortotal = valor2
        Else
            formavalortotal = FormCaixa.somado.Text - valor2
        End If

        formadescontoaplicado = valor2
        FormCaixa.desconto.Text = formadescontoaplicado.ToString("C")
        ' The rate is the discount divided by the current subtotal, times 100. With 15 off 100
        ' this gives 15 shown to two decimals with a percent sign, in the current culture's number
        ' format.
        porcentagem = valor2 / FormCaixa.somado.Text * 100
        FormatNumber(porcentagem, 2)
        FormCaixa.taxa.Text = FormatNumber(porcentagem, 2) + "%"

        ' A zero discount leaves the totals as they are. Otherwise the new total, formatted as
        ' currency, also replaces somado, so a later discount applies to the already reduced
        ' subtotal.
        If (valor2 = 0) Then : FormCaixa.valortotal.Text = FormCaixa.valortotal.Text
        Else
            totaldouble1 = formavalortotal
            FormCaixa.valortotal.Text = totaldouble1.ToString("C")
            FormCaixa.somado.Text = FormCaixa.valortotal.Text
            FormCaixa.LabelValorF.Text = FormCaixa.somado.Text
            FormCaixa.Label8.Text = FormCaixa.somado.Text
        End If

        apagarcomdescontoatual = FormCaixa.Label8.Text.ToString

        ' Rebuilds the sale total before the discount by adding the discount back to the
        ' discounted amount, for example 85 plus 15 gives 100.
        totalstring = CDbl(apagarcomdescontoatual) + CDbl(FormCaixa.desconto.Text)
        totaldouble2 = totalstring
        ' Closing first runs FormClosing, which restarts the timer and refreshes the list before
        ' the summary appears.
        Me.Close()
        MsgBox("Desconto Aplicado: " + FormCaixa.desconto.Text + Chr(10) + "Taxa de Desconto: " + FormCaixa.taxa.Text + Chr(10) + Chr(10) + "Valor Total da Venda: " + totaldouble2.ToString("C") + Chr(10) + "Valor a Pagar Com Desconto Atual: " + apagarcomdescontoatual, vbInformation, "Zenretor Sistema de Gerenciamento - Desconto Aplicado")
        ' After the summary, fecharVenda2 opens as a modal dialog.
        fecharVenda2.ShowDialog()
    End Sub

    Private Sub portaxa()

        Dim apagarcomdescontoatual, totalstring As String
        Dim formadescontoaplicado, formadescontoaplicado1, totaldouble1, totaldouble2 As Double
        Dim porcentagem As String
        Dim valor1 As String = InputBox("Insira o Valor da Taxa de Desconto." + ChrW(10) + "(Apenas números, sem o símbolo de %).", "Sistema de Gerenciamento - Desconto por Taxa")

        ' Empty, non-numeric or zero rates leave the discount amount at 0.
        If valor1 = "" Then
            valor1 = 0
            formadescontoaplicado = valor1
            formadescontoaplicado = formadescontoaplicado.ToString("C")
        ElseIf (Not IsNumeric(valor1)) Then
            valor1 = 0
            formadescontoaplicado = valor1
            formadescontoaplicado = formadescontoaplicado.ToString("C")
        ElseIf (valor1 = 0) Then
            valor1 = 0
            formadescontoaplicado = valor1
            formadescontoaplicado = formadescontoaplicado.ToString("C")
        Else
            ' The discount amount is the subtotal times the rate over 100, so somado 200 at rate
            ' 10 gives 20.
            formadescontoaplicado = (FormCaixa.somado.Text * valor1 / 100)
        End If

        FormCaixa.desconto.Text = formadescontoaplicado.ToString("C")
        ' The rate shown is the rate the user typed, not a value computed from the amount.
        porcentagem = valor1
        FormatNumber(porcentagem, 2)
        FormCaixa.taxa.Text = FormatNumber(porcentagem, 2) + "%"

        If (valor1 = 0) Then : FormCaixa.valortotal.Text = FormCaixa.valortotal.Text
        Else
            ' The new total is the subtotal minus the discount amount, so 200 minus 20 gives 180.
            ' It is copied into somado, LabelValorF and Label8, the same way porvalor does it.
            totaldouble1 = FormCaixa.somado.Text - formadescontoaplicado
            FormCaixa.valortotal.Text = totaldouble1.ToString("C")
            FormCaixa.somado.Text = FormCaixa.valortotal.Text
            FormCaixa.LabelValorF.Text = FormCaixa.somado.Text
            FormCaixa.Label8.Text = FormCaixa.somado.Text
        End If

        Me.Close()
        apagarcomdescontoatual = FormCaixa.Label8.Text.ToString
        ' Adding the discount back gives the sale total before the discount, for example 180 plus
        ' 20 gives 200.
        totalstring = CDbl(apagarcomdescontoatual) + CDbl(FormCaixa.desconto.Text)
        totaldouble2 = totalstring

        Me.Close()
        MsgBox("Desconto Aplicado: " + FormCaixa.desconto.Text + Chr(10) + "Taxa de Desconto: " + FormCaixa.taxa.Text + Chr(10) + Chr(10) + "Valor Total da Venda: " + totaldouble2.ToString("C") + Chr(10) + "Valor a Pagar Com Desconto Atual: " + apagarcomdescontoatual, vbInformation, "Zenretor Sistema de Gerenciamento - Desconto Aplicado")
        fecharVenda2.ShowDialog()
    End Sub

    Private Sub GroupBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles GroupBox1.KeyDown
        If e.KeyCode = Keys.F1 Then : porvalor()
        End If
        If e.KeyCode = Keys.F4 Then : portaxa()
        End If

        ' Escape sets the discount to zero currency and the rate to zero percent, then closes the
        ' form. Totals already reduced in somado by an earlier discount are not restored.
        If e.KeyCode = Keys.Escape Then
            Dim desconvalor As Double = 0
            Dim desconvalor2 As Double = 0
            Dim txacon As Double = 0
            desconvalor2 = desconvalor
            FormCaixa.desconto.Text = desconvalor2.ToString("C")
            txacon = desconvalor
            FormCaixa.taxa.Text = txacon.ToString("P")
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Repeats the GroupBox1 key handling, so the shortcuts work while this button has focus.
    ''' </summary>
    Private Sub btnvalor_KeyDown(sender As Object, e As KeyEventArgs) Handles btnvalor.KeyDown
        If e.KeyCode = Keys.F1 Then : porvalor()
        End If
        If e.KeyCode = Keys.F4 Then : portaxa()
        End If
        If e.KeyCode = Keys.Escape Then
            Dim desconvalor As Double = 0
            Dim desconvalor2 As Double = 0
            Dim txacon As Double = 0
            desconvalor2 = desconvalor
            FormCaixa.desconto.Text = desconvalor2.ToString("C")
            txacon = desconvalor
            FormCaixa.taxa.Text = txacon.ToString("P")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Repeats the same key handling for the rate button.
    ''' </summary>
    Private Sub btntaxa_KeyDown(sender As Object, e As KeyEventArgs) Handles btntaxa.KeyDown
        If e.KeyCode = Keys.F1 Then : porvalor()
        End If
        If e.KeyCode = Keys.F4 Then : portaxa()
        End If
        If e.KeyCode = Keys.Escape Then
            Dim desconvalor As Double = 0
            Dim desconvalor2 As Double = 0
            Dim txacon As Double = 0
            desconvalor2 = desconvalor
            FormCaixa.desconto.Text = desconvalor2.ToString("C")
            txacon = desconvalor
            FormCaixa.taxa.Text = txacon.ToString("P")
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub
End Class
