''' <summary>
''' Debit card dialog of the payment screen (F3): the credit dialog (parcelas) for debit cards. The card chosen from
''' tcartao gives TextBox2 (brand), TextBoxJN and TextBoxJP (its rates); TextBox1 holds 1, or -1 when the dialog is
''' cancelled.
''' </summary>
Public Class parcela1
    Inherits parcelas

    Public Sub New()
        tipo = "Débito"
        Me.Name = "parcela1"
        Me.Text = "Sistema de Gerenciamento - Cartão de Débito"
        Me.TextBox1.ReadOnly = True
    End Sub

End Class
