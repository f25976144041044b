Public Class formFecharSistema

    Private Sub formFecharSistema_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
    End Sub

    ''' <summary>
    ''' Closes the till and shows the login screen again for the next operator. The till is
    ''' closed once this dialog has returned, so its own key handler finishes first.
    ''' </summary>
    Private Sub btnlogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlogin.Click
        Me.Close()
        FormCaixa.BeginInvoke(New MethodInvoker(AddressOf FormCaixa.Close))

        frmLogin.txtSenha.Text = ""
        frmLogin.Show()
        frmLogin.txtLogin.Select()
    End Sub

    'Sai do Sistema.
    Private Sub btnsair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsair.Click
        End
    End Sub

    Private Sub btnvoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvoltar.Click
        Me.Close()
    End Sub

End Class
