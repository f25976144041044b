''' <summary>
''' The till-free screen (L / "Caixa Livre"): the preparation screen (formPrepacao) with its own texts, left with Esc.
''' The till is disabled while it is shown; closing it gives the till back.
''' </summary>
Public Class formLivre
    Inherits formPrepacao

    Public Sub New()
        teclaRetorno = Keys.Escape
        Me.Name = "formLivre"
        Me.Text = "Sistema de Gerenciamento - Caixa Livre"
        Me.Label6.Text = "Caixa Livre"
        Me.btnvoltar.Text = "Retornar ao Caixa (Esc)"
    End Sub

End Class
