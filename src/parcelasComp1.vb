''' <summary>
''' Debit part of the split payment, named by pcomposto (locked in the test copy): TextBox1
''' instalments, TextBox2 brand, TextBox3 cash amount, TextBoxJN/TextBoxJP the card's rates.
''' </summary>
Public Class parcelasComp1

End Class
