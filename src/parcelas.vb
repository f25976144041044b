''' <summary>
''' Credit card dialog of the payment screen (F2). The card chosen from tcartao gives TextBox2
''' (brand), TextBoxJN (rate for one payment) and TextBoxJP (rate for instalments); TextBox1 holds
''' the number of instalments, or -1 when the dialog is cancelled.
''' </summary>
Public Class parcelas

    ' The kind of card offered (tcartao.tipo); the debit dialog parcela1 offers "Débito".
    Protected tipo As String = "Crédito"

    Private Sub parcelas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        Me.TcartaoBindingSource.Filter = "tipo = '" & tipo & "'"
        TextBox1.Text = "1"
        ListBox1.Select()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TcartaoBindingSource.Count = 0 Then
            MsgBox("Nenhum Cartão de " & tipo & " Cadastrado no Sistema.", MsgBoxStyle.Information, "Sistema de Gerenciamento")
        ElseIf Not IsNumeric(TextBox1.Text) OrElse CDbl(TextBox1.Text) < 1 OrElse CDbl(TextBox1.Text) <> Fix(CDbl(TextBox1.Text)) Then
            MsgBox("Informe o Número de Parcelas.", MsgBoxStyle.Information, "Sistema de Gerenciamento")
            TextBox1.Select()
        Else
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub parcelas_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> DialogResult.OK Then TextBox1.Text = "-1"
    End Sub

End Class
