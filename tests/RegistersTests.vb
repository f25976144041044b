' The registers (users, employees, suppliers), opened from the admin area's tab buttons after logging in as adm.
Imports System.Runtime.ExceptionServices

Public Class RegistersTests

    ' Goes to the admin area's tab that holds the button and clicks it: it opens a register as a dialog, and drives that dialog with act once it shows.
    ' A failure inside the dialog (or a dialog left open) ends it and is raised here.
    Private Shared Sub Drive(opener As Button, name As String, act As Action(Of Form))
        ' Set inside the posted call and read after the click, which returns only once the dialog
        ' has closed.
        Dim err As Exception = Nothing
        ' Registered before the click, since the handler has to be waiting when the dialog shows.
        Dialogs.OnForm(name, Sub(f) f.BeginInvoke(New Action(
            Sub()
                Try
                    act(f)
                    ' act must end by closing the dialog; one still visible counts as a failure.
                    If f.Visible Then Throw New Exception(name & " did not close")
                Catch ex As Exception
                    err = ex
                    ' Dispose ends the dialog's modal loop, so the click returns and the error is
                    ' raised below.
                    f.Dispose()
                End Try
            End Sub)))
        Dim p = opener.Parent
        Do While p IsNot Nothing
            ' Walks up from the button and selects each tab page on the way in its parent
            ' TabControl, so nested tabs are all brought forward before the click.
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = CType(p, TabPage)
            p = p.Parent
        Loop
        opener.PerformClick()
        If err IsNot Nothing Then ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ' The user goes into a field and types; leaving it (for the next field or a button) hands the value to the row.
    Private Shared Sub Type(c As Control, text As String)
        c.Focus()
        ' Text is set while this control holds the focus, so the next control to take the focus is
        ' what leaves it.
        c.Text = text
    End Sub

    ' A mouse click on a button or radio button: it takes the focus, then acts.
    Private Shared Sub Click(b As ButtonBase)
        b.Focus()
        ' Anything that isn't a RadioButton is cast to Button, so only these two kinds can be
        ' passed; a radio button is checked directly.
        If TypeOf b Is RadioButton Then CType(b, RadioButton).Checked = True Else CType(b, Button).PerformClick()
    End Sub

    Private Shared Function Adm() As frmAdm
        ' A fresh start holds two users, adm and pdv, as the counts below assume.
        App.Start()
        App.Login("adm", "adm")
        Return Forms.frmAdm
    End Function

    ' ---- Users (usuarios)

    <Fact>
    Public Sub RegisterUserStoresTheRowAndTheNewUserLogsIn()
        Dim a = Adm()
        ' The trial counts from the run folder's creation time, which Mono reads as the folder's last change: saving keeps it.
        Dim trialStart = File.GetCreationTime(Directory.GetCurrentDirectory())
        Drive(a.teste, "cadastro", Sub(f)
                                       Dim c = CType(f, cadastro)
                                       ' A new user defaults to the Administrador profile.
                                       Assert.Equal("Administrador", c.PerfilComboBox.Text)
                                       Type(c.LoginTextBox, "MARIA")
                                       Type(c.SenhaTextBox, "m123")
                                       Type(c.EstabelecimentonomeTextBox, "Mercado Central")
                                       Type(c.CnpjTextBox, "12.345.678/0001-90")
                                       c.TipoComboBox.Focus()
                                       ' Index 1 of the type combo is stored as 'Pessoa Jurídica'.
                                       c.TipoComboBox.SelectedIndex = 1
                                       Type(c.EnderecoTextBox, "Rua A, 10")
                                       Click(c.salvar)
                                       Assert.Contains("Novo Usuário MARIA Cadastrado", Dialogs.Last())
                                       ' The login box is cleared after the save, ready for
                                       ' another user.
                                       Assert.Equal("", c.LoginTextBox.Text)
                                       ' Button1 closes the dialog, which Drive requires.
                                       Click(c.Button1)
                                   End Sub)
        Dim t = Db.Table("SELECT senha, perfil, estabelecimentonome, cnpj, tipo, endereco FROM usuarios WHERE login = 'MARIA'")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal({"m123", "Administrador", "Mercado Central", "12.345.678/0001-90", "Pessoa Jurídica", "Rua A, 10"},
                     t.Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        ' The admin form's user list now has 3 entries: adm, pdv and MARIA.
        Assert.Equal(3, a.UsuariosBindingSource.Count)
        ' Saving a user must leave the run folder's timestamp as it was.
        Assert.Equal(trialStart, File.GetCreationTime(Directory.GetCurrentDirectory()))
        ' The new user can log in with the stored login and password.
        App.Login("MARIA", "m123")
        Assert.Equal("MARIA", mdl.strLogin)
    End Sub

    <Fact>
    Public Sub RegisterUserRefusesAnEmptyLoginOrPassword()
        Dim a = Adm()
        Drive(a.teste, "cadastro", Sub(f)
                                       Dim c = CType(f, cadastro)
                                       Type(c.SenhaTextBox, "x1")
                                       ' Password only: the login is asked for.
                                       Click(c.salvar)
                                       Assert.Contains("Insira um Login", Dialogs.Last())
                                       Type(c.SenhaTextBox, "")
                                       Type(c.LoginTextBox, "JOAO")
                                       ' Login only: the password is asked for.
                                       Click(c.salvar)
                                       Assert.Contains("Insira uma Senha", Dialogs.Last())
                                       Type(c.LoginTextBox, "")
                                       Click(c.salvar)
                                       ' Both empty: the general check message.
                                       Assert.Contains("Verifique os Campos", Dialogs.Last())
                                       Click(c.Button1)
                                   End Sub)
        ' Still the two users of a fresh start.
        Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM usuarios"))
    End Sub

    <Fact>
    Public Sub EditUserChangesTheRowAndShowsOrHidesThePassword()
        Dim a = Adm()
        Drive(a.Button3, "feditar", Sub(f)
                                        Dim c = CType(f, feditar)
                                        ' ToolStripButton3 moves to the pdv row; the login is
                                        ' upper-cased so either stored case passes.
                                        c.ToolStripButton3.PerformClick()
                                        Assert.Equal("PDV", c.LoginTextBox.Text.ToUpper())
                                        Assert.Equal("•"c, c.SenhaTextBox.PasswordChar)
                                        Click(c.sim)
                                        ' sim shows the password (PasswordChar 0), and nao masks
                                        ' it again with the bullet.
                                        Assert.Equal(ChrW(0), c.SenhaTextBox.PasswordChar)
                                        Click(c.nao)
                                        Assert.Equal("•"c, c.SenhaTextBox.PasswordChar)
                                        Type(c.SenhaTextBox, "novo")
                                        Type(c.EnderecoTextBox, "Av. B, 2")
                                        Click(c.salvar)
                                        Assert.Contains("Gravados no Sistema", Dialogs.Last())
                                        Click(c.Button3)
                                    End Sub)
        ' Operador is pdv's profile, so this reads the edited row.
        Dim t = Db.Table("SELECT senha, endereco FROM usuarios WHERE perfil = 'Operador'")
        Assert.Equal({"novo", "Av. B, 2"}, t.Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        ' The admin form's dataset shows the new address too, with no reload by the test.
        Assert.Equal("Av. B, 2", a.SistemaDataSet.Tables("usuarios").Rows(1)("endereco"))
    End Sub

    <Fact>
    Public Sub DeleteUserAsksAndOnlyYesRemovesTheRow()
        Dim a = Adm()
        ' JOSE is the third user and the last in order.
        Db.Exec("INSERT INTO usuarios (login, senha, perfil) VALUES (?, ?, ?)", "JOSE", "j1", "Operador")
        Drive(a.Button2, "fexcluir", Sub(f)
                                         Dim c = CType(f, fexcluir)
                                         ' Moving to the last record reaches JOSE.
                                         c.BindingNavigatorMoveLastItem.PerformClick()
                                         Assert.Equal("JOSE", c.LoginTextBox.Text)
                                         Dialogs.Answer("No")
                                         Click(c.confirmarexclusao)
                                         Assert.Contains("Permanece Ativo", Dialogs.Last())
                                         ' No keeps the row: still 3 users.
                                         Assert.Equal(3L, Db.Scalar("SELECT COUNT(*) FROM usuarios"))
                                         Dialogs.Answer("Yes")
                                         Click(c.confirmarexclusao)
                                         Assert.Contains("Excluído Com Suecesso", Dialogs.Last())
                                         Click(c.Button3)
                                     End Sub)
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM usuarios WHERE login = 'JOSE'"))
        ' The admin form's user list is back to 2.
        Assert.Equal(2, a.UsuariosBindingSource.Count)
    End Sub

    ' ---- Employees (tfuncionarios)

    <Fact>
    Public Sub RegisterEmployeeStoresTheRow()
        Dim a = Adm()
        ' Beto is seeded so the new row can be found with nome <> 'Beto'; the grid then counts 2.
        Db.Exec("INSERT INTO tfuncionarios (nome, cargo, admissao, ""salário"") VALUES (?, ?, ?, ?)", "Beto", "Repositor", New Date(2023, 5, 2), 1800.0)
        Dim shown As Date
        Drive(a.Button5, "funcCadastro", Sub(f)
                                             Dim c = CType(f, funcCadastro)
                                             ' The form opens with empty name and salary.
                                             Assert.Equal({"", ""}, {c.NomeTextBox.Text, c.SalárioTextBox.Text})
                                             shown = c.AdmissaoDateTimePicker.Value.Date ' the admission date shown is kept
                                             Type(c.NomeTextBox, "Ana Souza")
                                             Type(c.CargoTextBox, "Caixa")
                                             Type(c.EnderecoTextBox, "Rua C, 3")
                                             ' Ten digits typed into the mask are stored formatted
                                             ' as (11) 3333-4444.
                                             Type(c.MaskedTextBox1, "1133334444")
                                             ' The decimal comma makes 2500,50, stored as 2500.5.
                                             Type(c.SalárioTextBox, "2500,50")
                                             Click(c.salvar)
                                             Assert.Contains("Funcionário Ana Souza Cadastrado", Dialogs.Last())
                                             Click(c.Button1)
                                         End Sub)
        Dim t = Db.Table("SELECT nome, cargo, endereco, admissao, telefone, ""salário"" FROM tfuncionarios WHERE nome <> 'Beto'")
        Assert.Equal(1, t.Rows.Count)
        Dim r = t.Rows(0)
        Assert.Equal({"Ana Souza", "Caixa", "Rua C, 3", "(11) 3333-4444"}, {r(0), r(1), r(2), r(4)}.Select(Function(x) CStr(x)).ToArray())
        Assert.Equal(shown, CDate(r(3)).Date)
        Assert.Equal(2500.5, CDbl(r(5)))
        ' New-row placeholders are skipped, so only stored employees are counted.
        Assert.Equal(2, a.TfuncionariosDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(x) Not x.IsNewRow))
    End Sub

    <Fact>
    Public Sub RegisterEmployeeRefusesAnEmptyName()
        Dim a = Adm()
        Drive(a.Button5, "funcCadastro", Sub(f)
                                             Dim c = CType(f, funcCadastro)
                                             Type(c.CargoTextBox, "Caixa")
                                             Click(c.salvar)
                                             Assert.Contains("Insira Um Nome Para o Funcionário", Dialogs.Last())
                                             Click(c.Button1)
                                         End Sub)
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM tfuncionarios"))
    End Sub

    <Fact>
    Public Sub EditEmployeeChangesTheRow()
        Dim a = Adm()
        Db.Exec("INSERT INTO tfuncionarios (nome, cargo, admissao) VALUES (?, ?, ?)", "Ana", "Caixa", New Date(2024, 3, 1))
        ' Ana is seeded first, so ordering by matricula puts her in row 0 and Beto in row 1.
        Db.Exec("INSERT INTO tfuncionarios (nome, cargo, admissao) VALUES (?, ?, ?)", "Beto", "Repositor", New Date(2023, 5, 2))
        Drive(a.Button1, "funcieditar", Sub(f)
                                            Dim c = CType(f, funcieditar)
                                            ' The admission date stays locked until sim is
                                            ' clicked.
                                            Assert.False(c.AdmissaoDateTimePicker.Enabled)
                                            ' ToolStripButton3 moves to Beto.
                                            c.ToolStripButton3.PerformClick()
                                            Assert.Equal("Beto", c.NomeTextBox.Text)
                                            Click(c.sim)
                                            Assert.True(c.AdmissaoDateTimePicker.Enabled)
                                            Type(c.CargoTextBox, "Gerente")
                                            Type(c.SalárioTextBox, "3100")
                                            Click(c.salvar)
                                            Assert.Contains("Foram Gravados no Sistema", Dialogs.Last())
                                            Click(c.Button1)
                                        End Sub)
        Dim t = Db.Table("SELECT nome, cargo, ""salário"" FROM tfuncionarios ORDER BY matricula")
        ' Ana's row is untouched by the edit.
        Assert.Equal("Caixa", t.Rows(0)("cargo"))
        Assert.Equal("Gerente", t.Rows(1)("cargo"))
        Assert.Equal(3100.0, CDbl(t.Rows(1)(2)))
        ' The admin grid's row 1 shows Beto's new role.
        Assert.Equal("Gerente", a.TfuncionariosDataGridView.Rows(1).Cells("DataGridViewTextBoxColumn3").Value)
    End Sub

    <Fact>
    Public Sub DeleteEmployeeAsksAndOnlyYesRemovesTheRow()
        Dim a = Adm()
        Db.Exec("INSERT INTO tfuncionarios (nome, cargo, admissao) VALUES (?, ?, ?)", "Ana", "Caixa", New Date(2024, 3, 1))
        Db.Exec("INSERT INTO tfuncionarios (nome, cargo, admissao) VALUES (?, ?, ?)", "Beto", "Repositor", New Date(2023, 5, 2))
        Drive(a.Button4, "funciexcluir", Sub(f)
                                             Dim c = CType(f, funciexcluir)
                                             ' ToolStripButton4 moves to Beto.
                                             c.ToolStripButton4.PerformClick()
                                             Assert.Equal("Beto", c.NomeTextBox.Text)
                                             Dialogs.Answer("No")
                                             ' In this form salvar confirms the deletion; the No
                                             ' reply keeps both rows.
                                             Click(c.salvar)
                                             Assert.Contains("Permanece Cadastrado", Dialogs.Last())
                                             Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM tfuncionarios"))
                                             Dialogs.Answer("Yes")
                                             Click(c.salvar)
                                             Assert.Contains("O Funcionário Foi Excluído", Dialogs.Last())
                                             Click(c.Button1)
                                         End Sub)
        ' Only Ana is left in the table.
        Assert.Equal({"Ana"}, Db.Table("SELECT nome FROM tfuncionarios").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        ' New-row placeholders are skipped, so the count covers only stored employees.
        Assert.Equal(1, a.TfuncionariosDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(x) Not x.IsNewRow))
    End Sub

    ' ---- Suppliers (tfornecedores)

    <Fact>
    Public Sub RegisterSupplierStoresTheRow()
        Dim a = Adm()
        Drive(a.Button9, "frmFornecedores", Sub(f)
                                                Dim c = CType(f, frmFornecedores)
                                                Type(c.EmpresaTextBox, "Distribuidora Sul")
                                                Type(c.ResponsavelTextBox, "Carlos")
                                                ' The phone is typed already formatted and stored as
                                                ' typed.
                                                Type(c.TelefoneTextBox, "(11) 4444-5555")
                                                Type(c.SegmentoTextBox, "Bebidas")
                                                Click(c.salvar)
                                                Assert.Contains("O Fornecedor Distribuidora Sul Foi Cadastrado", Dialogs.Last())
                                                Click(c.Button1)
                                            End Sub)
        Dim t = Db.Table("SELECT empresa, responsavel, telefone, segmento FROM tfornecedores")
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal({"Distribuidora Sul", "Carlos", "(11) 4444-5555", "Bebidas"}, t.Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        ' The admin grid counts one supplier, new-row placeholders skipped.
        Assert.Equal(1, a.TfornecedoresDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(x) Not x.IsNewRow))
    End Sub

    <Fact>
    Public Sub RegisterSupplierRefusesAnEmptyCompany()
        Dim a = Adm()
        Drive(a.Button9, "frmFornecedores", Sub(f)
                                                Dim c = CType(f, frmFornecedores)
                                                Type(c.ResponsavelTextBox, "Carlos")
                                                Click(c.salvar)
                                                Assert.Contains("Insira Um Nome Antes de Salvar", Dialogs.Last())
                                                Click(c.Button1)
                                            End Sub)
        ' The refused save wrote nothing.
        Assert.Equal(0L, Db.Scalar("SELECT COUNT(*) FROM tfornecedores"))
    End Sub

    <Fact>
    Public Sub EditSupplierChangesTheRow()
        Dim a = Adm()
        Db.Exec("INSERT INTO tfornecedores (empresa, responsavel, segmento) VALUES (?, ?, ?)", "Alfa", "Rui", "Limpeza")
        Db.Exec("INSERT INTO tfornecedores (empresa, responsavel, segmento) VALUES (?, ?, ?)", "Beta", "Lia", "Frios")
        Drive(a.Button7, "frmFornecEd", Sub(f)
                                            Dim c = CType(f, frmFornecEd)
                                            ' ToolStripButton4 moves to Beta.
                                            c.ToolStripButton4.PerformClick()
                                            Assert.Equal("Beta", c.EmpresaTextBox.Text)
                                            Type(c.ResponsavelTextBox, "Lia Costa")
                                            Type(c.TelefoneTextBox, "(21) 2222-3333")
                                            Click(c.salvar)
                                            Assert.Contains("Os Dados do Fornecedor Beta Foram Gravados", Dialogs.Last())
                                            Click(c.Button1)
                                        End Sub)
        Dim t = Db.Table("SELECT responsavel, telefone, segmento FROM tfornecedores WHERE empresa = 'Beta'")
        Assert.Equal({"Lia Costa", "(21) 2222-3333", "Frios"}, t.Rows(0).ItemArray.Select(Function(x) CStr(x)).ToArray())
        ' Alfa's row is untouched.
        Assert.Equal("Rui", Db.Scalar("SELECT responsavel FROM tfornecedores WHERE empresa = 'Alfa'"))
        ' Rows.Find looks the row up by the table's primary key, here 'Beta'.
        Assert.Equal("Lia Costa", a.SistemaDataSet.Tables("tfornecedores").Rows.Find("Beta")("responsavel"))
    End Sub

    <Fact>
    Public Sub DeleteSupplierAsksAndOnlyYesRemovesTheRow()
        Dim a = Adm()
        Db.Exec("INSERT INTO tfornecedores (empresa, responsavel, segmento) VALUES (?, ?, ?)", "Alfa", "Rui", "Limpeza")
        Db.Exec("INSERT INTO tfornecedores (empresa, responsavel, segmento) VALUES (?, ?, ?)", "Beta", "Lia", "Frios")
        Drive(a.Button8, "frmFornecEx", Sub(f)
                                            Dim c = CType(f, frmFornecEx)
                                            ' ToolStripButton4 moves to Beta, the row to delete.
                                            c.ToolStripButton4.PerformClick()
                                            Assert.Equal("Beta", c.EmpresaTextBox.Text)
                                            Dialogs.Answer("No")
                                            Click(c.salvar)
                                            Assert.Contains("Permanece Ativo", Dialogs.Last())
                                            ' No keeps both suppliers.
                                            Assert.Equal(2L, Db.Scalar("SELECT COUNT(*) FROM tfornecedores"))
                                            Dialogs.Answer("Yes")
                                            Click(c.salvar)
                                            Assert.Contains("Excluído Com Suecesso", Dialogs.Last())
                                            Click(c.Button1)
                                        End Sub)
        ' group_concat joins every remaining name; 'Alfa' alone means only Beta was removed.
        Assert.Equal("Alfa", Db.Scalar("SELECT group_concat(empresa) FROM tfornecedores"))
        ' The admin grid counts one supplier, new-row placeholders skipped.
        Assert.Equal(1, a.TfornecedoresDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(x) Not x.IsNewRow))
    End Sub

End Class
