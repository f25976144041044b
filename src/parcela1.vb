''' <summary>
''' Debit card dialog of the payment screen (F3). The card chosen from tcartao gives TextBox2
''' (brand), TextBoxJN and TextBoxJP (its rates); TextBox1 holds 1, or -1 when the dialog is
''' cancelled.
''' </summary>
Public Class parcela1

    Private Sub parcela1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        Me.TcartaoBindingSource.Filter = "tipo = 'Débito'"
        TextBox1.Text = "1"
        ListBox1.Select()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TcartaoBindingSource.Count = 0 Then
            MsgBox("Nenhum Cartão de Débito Cadastrado no Sistema.", MsgBoxStyle.Information, "Sistema de Gerenciamento")
        Else
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub parcela1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> DialogResult.OK Then TextBox1.Text = "-1"
    End Sub

End Class
