''' <summary>
''' Debit part of the split payment, named by pcomposto (locked in the test copy): the same fields as
''' parcelasComp (TextBox1 instalments, TextBox2 brand, TextBox3 cash amount, TextBoxJN/TextBoxJP the card's rates).
''' </summary>
Public Class parcelasComp1
    Inherits parcelasComp

    Public Sub New()
        Me.Name = "parcelasComp1"
        Me.Text = "Sistema de Gerenciamento - Pagamento Composto (Débito)"
    End Sub

End Class
