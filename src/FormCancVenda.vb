Public Class FormCancVenda

    ''' <summary>
    ''' The till reads TextBox1 after ShowDialog returns, so each opening starts with an empty code.
    ''' </summary>
    Private Sub FormCancVenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub

    Private Sub FormCancVenda_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
    End Sub

    Private Sub btnconfirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconfirmar.Click
        Me.Close()
    End Sub

    'Retornar sem autorização: a venda continua aberta.
    Private Sub btnvoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvoltar.Click
        TextBox1.Text = ""
        Me.Close()
    End Sub

End Class
