''' <summary>
''' On load, closes frmAdm, then closes itself and restarts the whole application.
''' </summary>
Public Class formrestart2

    Private Sub formrestart2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        frmAdm.Close()
        reiniciar()
    End Sub

    Private Sub reiniciar()
        Me.Close()
        Application.Restart()
    End Sub
End Class
