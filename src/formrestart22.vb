''' <summary>
''' On load, starts an external program without waiting, then closes frmAdm.
''' </summary>
Public Class formrestart22

    Private Sub formrestart22_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Wait is False, so the next line runs at once while the program starts.
        Shell("C:\Program Files\Sistema de Gerenciamento\carregaBackup.dll", AppWinStyle.NormalFocus, False, -1)
        frmAdm.Close()

    End Sub
End Class
