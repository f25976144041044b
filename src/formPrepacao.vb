Public Class formPrepacao

    Private Sub formPrepacao_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
    End Sub

    'F8 (Preparação On/Off) ou Esc retornam ao caixa; na tela de Caixa Livre (formLivre), só Esc.
    Protected teclaRetorno As Keys = Keys.F8

    Private Sub formPrepacao_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = teclaRetorno Or e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btnvoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvoltar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The till is disabled while this screen is shown; closing it gives the till back.
    ''' </summary>
    Private Sub formPrepacao_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        FormCaixa.Enabled = True
        FormCaixa.codigodoproduto.Focus()
    End Sub

End Class
