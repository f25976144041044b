''' <summary>
''' Split payment dialog, named by pcomposto (locked in the test copy): escolha holds "Crédito" or
''' "Débito" and TextBox3 holds -1 when cancelled.
''' </summary>
Public Class ParcelasEscolha

End Class
