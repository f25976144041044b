Namespace My

    Partial Friend Class MyApplication

        ' When the program starts for the first time (no store data in conf yet), conf asks for the store data and then ends
        ' the program (Conf.vb). A missing data file is left to the login's own check.
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\sistema.dsg") AndAlso
               Forms.frmLogin.ConfTableAdapter.Fill(Forms.frmLogin.SistemaDataSet.conf) = 0 Then Forms.conf.ShowDialog()
        End Sub

    End Class

End Namespace
