''' <summary>
''' Checks where each login lands: adm reaches the admin area with the Administrador profile and pdv
''' the till, each after the unregistered-program notice, and upper-case login and password still
''' get in. A wrong password or an empty field keeps the login form shown and names what is missing,
''' and answering No when leaving keeps the form open. Every test begins with App.Start and reads
''' the messages Dialogs recorded, the last one or the first; login.btnLogar is pressed directly
''' when only one field changes.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub AdministratorLogsInToTheAdminArea()
        App.Start()
        Dim login = App.Login("adm", "adm")
        Assert.Contains("Programa Não Registrado", Dialogs.Last())
        Assert.True(Forms.frmAdm.Visible)
        Assert.False(login.Visible)
        Assert.Equal("Administrador", mdl.strPerfil)
    End Sub

    <Fact>
    Public Sub OperatorLogsInToTheTill()
        App.Start()
        App.Login("pdv", "pdv")
        Assert.Contains("Programa Não Registrado", Dialogs.Shown(0))
        Assert.True(Forms.FormCaixa.Visible)
        Assert.Equal("pdv", mdl.strLogin)
    End Sub

    <Fact>
    Public Sub LoginAndPasswordAreComparedWithoutRegardToCase()
        App.Start()
        App.Login("ADM", "ADM")
        Assert.True(Forms.frmAdm.Visible)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyFieldsStayOnTheLoginScreen()
        App.Start()
        Dim login = App.Login("adm", "errada")
        Assert.Contains("Impossível efetuar o Login", Dialogs.Last())
        Assert.True(login.Visible)
        login.txtLogin.Text = ""
        login.btnLogar.PerformClick()
        Ui.Pump(200)
        Assert.Contains("Informe Um Usuário Cadstrado", Dialogs.Last())
        login.txtLogin.Text = "adm"
        login.txtSenha.Text = ""
        login.btnLogar.PerformClick()
        Ui.Pump(200)
        Assert.Contains("Informe a Senha", Dialogs.Last())
        Assert.True(login.Visible)
        Assert.False(Forms.frmAdm.Visible)
    End Sub

    <Fact>
    Public Sub LeavingAskedAndAnsweredNoKeepsTheProgram()
        App.Start()
        Dim login = Forms.frmLogin
        login.Show()
        Dialogs.Answer("No")
        login.btnSair.PerformClick()
        Assert.Contains("Deseja Realmente Encerrar", Dialogs.Last())
        Assert.True(login.Visible)
    End Sub

End Class
