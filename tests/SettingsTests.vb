' Settings and maintenance: the admin area's Configurações tab (logged in as adm) opens the store configuration (conf1) and
' the backup options (formback: create and restore); the till opens the database repair (DatabaseSistema) with Ctrl+R.
' The restart after saving conf1 and the store data (conf, which ends the program) are shown by a run of the program.
Public Class SettingsTests

    Private Const Backup As String = "C:\Sistema de Gerenciamento\backup2.1.r1.bsg"

    ' Answers the next file dialog (Mono's OpenFileDialog) with this file: its name typed in, then Open.
    Private Shared Sub PickFile(file As String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "DialogForm" AndAlso f.Visible)
                               If d Is Nothing Then Return
                               t.Stop()
                               d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = file
                               d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                           End Sub
        t.Start()
    End Sub

    ' When DatabaseSistema opens: "Reparar Database", the code typed in, Enter (posted, so the boxes it shows get answered).
    Private Shared Sub Repair(code As String)
        Dialogs.OnForm("DatabaseSistema", Sub(d) d.BeginInvoke(Sub()
                                                                    Forms.DatabaseSistema.btnLogar.PerformClick()
                                                                    Forms.DatabaseSistema.txtSenha.Text = code
                                                                    Ui.Key(Forms.DatabaseSistema.txtSenha, Keys.Enter)
                                                                End Sub))
    End Sub

    Private Shared Function Said(text As String) As Boolean
        Return Dialogs.Shown.Any(Function(s) s.Contains(text))
    End Function

    <Fact>
    Public Sub StoreConfigurationReplacesTheStoredOneAndTheTillAndAdminAreaShowIt()
        App.Start()
        Dim logo = Path.GetFullPath("logo.bmp")
        Using b As New System.Drawing.Bitmap(36, 26)
            b.Save(logo, System.Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Db.Exec("INSERT INTO conf1 (Estabelecimento, Endereco, Cidade, CNPJ, NdoCaixa, Imagem) VALUES ('Antiga', 'Rua Velha', 'Santos', '1', '1', ?)", File.ReadAllBytes(logo))
        App.Login("adm", "adm")
        Forms.frmAdm.TabControl1.SelectedTab = Forms.frmAdm.TabPage9
        Forms.frmAdm.Button11.PerformClick()
        Ui.Pump(200)
        Dim c = Forms.conf1
        Assert.True(Said("Os Dados Atuais Foram Apagados"))
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM conf1"))

        ' The logo, and so saving, stays locked while a field is empty.
        c.NdoCaixaTextBox.Text = ""
        c.EstabelecimentoTextBox.Text = "Mercado Novo"
        c.TextBox1.Text = "12345678000190"
        c.CidadeTextBox.Text = "Campinas/SP"
        c.EnderecoTextBox.Text = "Av. Brasil 100"
        Assert.False(c.btnLoadImage.Enabled)
        Assert.False(c.Button11.Enabled)
        c.NdoCaixaTextBox.Text = "7"
        Assert.True(c.btnLoadImage.Enabled)
        PickFile(logo)
        c.btnLoadImage.PerformClick()
        Ui.Pump(100)
        c.Button11.PerformClick()
        Ui.Pump(200)
        Assert.Contains("O Sistema Precisa Reiniciar Agora", Dialogs.Last())
        ' formrestart counts down to Application.Restart: closed here before it gets there.
        Assert.True(Forms.formrestart.Visible)
        Forms.formrestart.Close()
        Dim row = Db.Table("SELECT Estabelecimento, Endereco, Cidade, CNPJ, NdoCaixa, Imagem FROM conf1").Rows.Cast(Of DataRow)().Single()
        Assert.Equal({"Mercado Novo", "Av. Brasil 100", "Campinas/SP", "12345678000190", "7"}, row.ItemArray.Take(5).Select(Function(x) CStr(x)).ToArray())
        Assert.Equal(File.ReadAllBytes(logo), CType(row("Imagem"), Byte()))

        ' As after the restart: the admin area's settings tab and the till's header read it.
        Forms.frmAdm.Dispose()
        Forms.frmAdm.Show()
        Ui.Pump(100)
        Assert.Equal({"Mercado Novo", "Av. Brasil 100", "Campinas/SP", "7"}, {Forms.frmAdm.EstabelecimentoTextBox.Text, Forms.frmAdm.EnderecoTextBox1.Text, Forms.frmAdm.CidadeTextBox.Text, Forms.frmAdm.NdoCaixaTextBox1.Text})
        Assert.NotNull(Forms.frmAdm.ImagemPictureBox1.Image)
        Forms.FormCaixa.Show()
        Ui.Pump(100)
        Assert.Equal({"Mercado Novo", "CAIXA 7", "Campinas/SP"}, {Forms.FormCaixa.txtendereco.Text, Forms.FormCaixa.caixam.Text, Forms.FormCaixa.CidadeLabel1.Text})
        Assert.NotNull(Forms.FormCaixa.ImagemPictureBox1.Image)
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabaseAndShowsItsDateTimeAndSize()
        App.Start()
        App.Login("adm", "adm")
        Forms.frmAdm.TabControl1.SelectedTab = Forms.frmAdm.TabPage9
        Forms.frmAdm.Button18.PerformClick()
        Ui.Pump(200)
        Dim f = Forms.formback
        Assert.True(f.Label5.Visible)
        Assert.False(f.Button3.Enabled)
        f.salvar.PerformClick()
        Ui.Until(Function() f.Button3.Enabled, 8000)
        Assert.True(Said("Foi Executado Com Sucesso!"))
        Assert.Equal(File.ReadAllBytes(App.DataFile), File.ReadAllBytes(Backup))
        Dim written = File.GetLastWriteTime(Backup)
        Assert.Equal("Data de Criação do Backup: " & written.ToString("dd/MM/yyyy"), f.Label2.Text)
        Assert.Equal("Hora de Criação do Backup: " & written.ToString("HH:mm"), f.Label3.Text)
        Assert.Equal("Tamanho do Arquivo Gerado: " & (New FileInfo(Backup).Length / 1048576).ToString("N2") & " Mb", f.Label4.Text)
        Assert.True(f.Button3.Enabled)

        ' A later backup replaces the earlier one.
        Db.Exec("INSERT INTO usuarios (login, senha, perfil) VALUES ('novo', 'n', 'Operador')")
        f.salvar.PerformClick()
        Ui.Until(Function() Said("Foi Atualizado Com Sucesso!"), 5000)
        Assert.True(Said("Foi Atualizado Com Sucesso!"))
        Assert.Equal(File.ReadAllBytes(App.DataFile), File.ReadAllBytes(Backup))
    End Sub

    <Fact>
    Public Sub RestoringTheBackupPutsItBackAndStartsTheProgramAgain()
        App.Start()
        File.Copy(App.DataFile, Backup)
        Db.Exec("INSERT INTO usuarios (login, senha, perfil) VALUES ('depois', 'd', 'Operador')")
        ' Marks this run folder, where the loader starts the program again.
        Dim mark = Guid.NewGuid().ToString("N")
        File.WriteAllText(mark, "")
        App.Login("adm", "adm")
        Dim adm = Forms.frmAdm
        adm.TabControl1.SelectedTab = adm.TabPage9
        adm.Button18.PerformClick()
        Ui.Pump(200)
        Forms.formback.Button3.PerformClick()
        ' formrestarBK counts down, then formrestart22 starts the loader and closes the admin area.
        Ui.Until(Function() adm.IsDisposed, 10000)
        Assert.True(adm.IsDisposed)
        ' formrestarBK hides frmAdm after that, which makes a new (never shown) one: its session timer must not run here.
        Forms.frmAdm.Dispose()

        Dim again As Process = Nothing
        Dim limit = Date.Now.AddSeconds(20)
        Do While again Is Nothing AndAlso Date.Now < limit
            Ui.Pump(200)
            again = Process.GetProcesses().FirstOrDefault(Function(p) File.Exists("/proc/" & p.Id & "/cwd/" & mark) AndAlso File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("Gerenciamento com PVD.exe"))
        Loop
        Assert.NotNull(again)
        again.Kill()
        again.WaitForExit()
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM usuarios WHERE login = 'depois'"))
        Assert.Equal(File.ReadAllBytes(Backup), File.ReadAllBytes(App.DataFile))
    End Sub

    <Fact>
    Public Sub RepairWithTheSupportCodeMakesTheChosenFileTheDatabase()
        App.Start()
        Db.Exec("INSERT INTO usuarios (login, senha, perfil) VALUES ('reparo', 'r', 'Operador')")
        Dim chosen = Path.GetFullPath("reparo.dsg")
        File.Copy(App.DataFile, chosen)
        Db.Exec("DELETE FROM usuarios WHERE login = 'reparo'")
        App.Login("pdv", "pdv")
        Dim caixa = Forms.FormCaixa

        ' A wrong code is refused and closes the form.
        Dim before = File.ReadAllBytes(App.DataFile)
        Repair("1234")
        Ui.Key(caixa, Keys.Control Or Keys.R)
        Assert.True(Said("Solicite Ajuda Através do Suporte Técnico"))
        Assert.Equal(before, File.ReadAllBytes(App.DataFile))
        Assert.True(caixa.Timer_1.Enabled)
        Forms.DatabaseSistema.Dispose()

        PickFile(chosen)
        Repair("1alt")
        Ui.Key(caixa, Keys.Control Or Keys.R)
        Assert.True(Said("Status da Configuração: Copiado com Sucesso!"))
        Assert.Equal(File.ReadAllBytes(chosen), File.ReadAllBytes(App.DataFile))
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM usuarios WHERE login = 'reparo'"))
        Assert.True(File.Exists("C:\Sistema de Gerenciamento\sistema.mpxt"))
        Assert.True(caixa.Timer_1.Enabled)

        ' The database itself, chosen as the file to repair from, stays.
        Forms.DatabaseSistema.Dispose()
        before = File.ReadAllBytes(App.DataFile)
        PickFile(Path.GetFullPath(App.DataFile))
        Repair("1alt")
        Ui.Key(caixa, Keys.Control Or Keys.R)
        Assert.Equal(before, File.ReadAllBytes(App.DataFile))
    End Sub

End Class
