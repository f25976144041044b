Partial Class fecharVenda2
    Inherits System.Windows.Forms.Form

End Class
