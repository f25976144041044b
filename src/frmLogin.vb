Imports System.IO
Imports System.Data.OleDb
Imports System.Security.Principal

''' <summary>
''' Handles sign-in and the trial-period check for the program. The login button, or Enter in the
''' password box, runs ValidaCampos and then PLogarSistema, which looks up the typed login and
''' password in the usuarios table and opens frmAdm or FormCaixa depending on the stored profile.
''' Leaving the login box runs Main first; Main may end the process, relaunch a copy from the temp
''' folder or delete a marker file, and if the program keeps running the handler then loads the conf
''' table. frmLogin_Load fills Label7 and Label8, and PLogarSistema later compares them with the
''' establishment and city boxes, so load must come before any login. strLogin, strPerfil and
''' intPergunta are assigned here but declared outside this class.
''' </summary>
Public Class frmLogin

    'Validando os campos Login e Senha
    Public Function ValidaCampos() As Boolean

        ' The login is checked first, so when both boxes are empty only this message shows and
        ' focus lands on txtLogin; a box holding only spaces passes both tests.
        If txtLogin.Text = "" Then
            MsgBox("Para Ter Acesso, Informe Um Usuário Cadstrado no Sistema", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            txtLogin.Focus()
            Return False
        End If

        If txtSenha.Text = "" Then
            MsgBox("Informe a Senha Para o Usuário", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            txtSenha.Focus()
            Return False
        End If

        ' True means both boxes hold text; every caller runs PLogarSistema only on this result.
        Return True

    End Function

    '<- Procedimento de validação do Usuário e Senha cadastrados no Banco de Dados do Sistema ->
    Private Sub PLogarSistema()

        Dim oleDtrConta As OleDbDataReader = Nothing
        Dim oleDtrConta2 As OleDbDataReader = Nothing
        Dim oleDtrConta3 As OleDbDataReader = Nothing

        ' The Using block disposes the connection however the Try ends, and the Finally also
        ' closes it explicitly.
        Using oleDbCon As OleDbConnection = GetConnection()
            Try
                oleDbCon.Open()

                Dim strSqlLogin As String
                ' OLE DB binds positional ? markers in the order parameters are added, not by
                ' their names, so login must be added before senha.
                strSqlLogin = "SELECT * FROM usuarios WHERE login=? and senha=?"

                Dim oleDbCmdLogin As New OleDbCommand(strSqlLogin, oleDbCon)

                'Vetor de Parâmetro
                oleDbCmdLogin.Parameters.Add(New OleDbParameter("@login", txtLogin.Text))
                oleDbCmdLogin.Parameters.Add(New OleDbParameter("@senha", txtSenha.Text))

                oleDtrConta = oleDbCmdLogin.ExecuteReader

                ' HasRows is true when at least one user matched both values; only the first row
                ' is read, so duplicate login/password rows use whichever row the provider returns
                ' first.
                If oleDtrConta.HasRows = True Then

                    oleDtrConta.Read()

                    'Pegar Login do Usuário
                    strLogin = CStr(oleDtrConta.Item("login"))

                    'Pegar Perfil de Login do Usuário
                    strPerfil = CStr(oleDtrConta.Item("perfil"))

                    ' Validação Administrador ou Não
                    Label5.Text = strPerfil
                    ' The profile and typed password are copied into labels, so they stay readable
                    ' on this form after Me.Hide().
                    LabelSenha.Text = txtSenha.Text

                    ' Only the exact text Administrador, with matching case and spacing, takes the
                    ' administrator path; every other profile goes to FormCaixa.
                    If Label5.Text = "Administrador" Then

                        Dim strEstabelecimento As String

                        strEstabelecimento = EstabelecimentoTextBox.Text
                        Dim strCidade As String

                        strCidade = CidadeTextBox.Text
                        Dim strRegistro As String

                        ' The parts are joined with no separator, so for user "loja" on machine
                        ' "PC1" both "loja" + "PC1" and "loj" + "aPC1" give "lojaPC1" and count as
                        ' a match.
                        strRegistro = strEstabelecimento & strCidade

                        Dim strMaquina As String

                        strMaquina = Label7.Text & Label8.Text

                        ' Both branches open frmAdm and hide this form; a mismatch only adds the
                        ' unregistered-copy notice first.
                        If strRegistro = strMaquina Then

                            frmAdm.Show()
                            Me.Hide()
                        Else
                            MsgBox("Programa Não Registrado." & vbLf & "O Sistema está rodando uma cópia de testes." & vbLf & vbLf & _
                                   "Ao utilizar uma cópia de testes, você concorda com as limitações impostas pelo Fabricante / Desenvolvedor.", _
                                        MsgBoxStyle.Exclamation, "Zenretor Sistema de Gerenciamento informa: ")
                            frmAdm.Show()
                            Me.Hide()
                        End If

                    Else
                        ' Non-administrator profiles always see the notice before FormCaixa opens,
                        ' whatever the registration boxes hold.
                        MsgBox("Programa Não Registrado." & vbLf & "O Sistema está rodando uma cópia de testes." & vbLf & vbLf & _
                               "Ao utilizar uma cópia de testes, você concorda com as limitações impostas pelo Fabricante / Desenvolvedor.", MsgBoxStyle.Exclamation, "Zenretor Sistema de Gerenciamento informa: ")
                        FormCaixa.Show()
                        Me.Hide()
                    End If

                Else
                    ' Selecting the password lets the user retype it straight after the message
                    ' closes; the login box keeps its value.
                    txtSenha.SelectAll()
                    MsgBox(" Impossível efetuar o Login no Sistema" & vbLf & _
                           "pois Usuário e Senha não estão corretos!" & vbLf & vbLf & _
                           "Em caso de dúvidas, o Administrador poderá auxiliar você.", _
                           MsgBoxStyle.Critical, "Zenretor Sistema de Gerenciamento informa: ")

                End If
            Catch ex As Exception
                ' Any failure in opening, querying or reading the columns, for example a null
                ' perfil that CStr cannot convert, is only reported, and the form stays open.
                MsgBox("Erro ao efetuar o Login no Sistema:" & vbLf & ex.Message, _
                       MsgBoxStyle.Critical, "Zenretor Sistema de Gerenciamento informa: ")
            Finally
                oleDbCon.Close()
            End Try

        End Using

    End Sub

    'Botão para Entrar no Sistema
    Private Sub btnLogar_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnLogar.Click

        If Not ValidaCampos() Then
            Exit Sub
        End If

        '<- Acessar o Sistema ->
        PLogarSistema()

        ' On success the form is already hidden, so this refocus matters only after a failed
        ' attempt.
        txtSenha.Focus()

    End Sub

    'Botão Sair do Sistema
    Private Sub btnSair_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnSair.Click

        ' A Yes answer runs End, which stops the whole process at once without raising the usual
        ' form-closing events.
        intPergunta = MsgBox("Deseja Realmente Encerrar o Sistema de Gerenciamento?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                    "Zenretor - Sistema de Gerenciamento")

        If intPergunta = MsgBoxResult.Yes Then
            End
        Else
            Exit Sub
        End If

    End Sub

    Private Sub txtLogin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLogin.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' Enter moves to the password box only when a login has been typed; with an empty box
            ' focus stays where it is.
            If txtLogin.Text <> "" Then
                txtSenha.Focus()
            End If


        ElseIf e.KeyCode = Keys.F1 And e.Modifiers = Keys.Shift Then

            ' Shift+F1 opens FormCancVenda2 modally from the login box, before anyone has logged
            ' in.
            FormCancVenda2.ShowDialog()

        End If

    End Sub

    Private Sub txtLogin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLogin.LostFocus
        ' Main runs every time the login box loses focus, including when Enter moves focus to the
        ' password box, so the trial check repeats and can end the program in the middle of entry.
        Main()
        ' Without the marker file under C:\Sistema de Gerenciamento the program shows the expiry
        ' message, opens the product page and stops; with it, the conf table is loaded into
        ' SistemaDataSet.
        If My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\sistema.dsg") = True Then
            Me.ConfTableAdapter.Fill(Me.SistemaDataSet.conf)
        Else
            MsgBox("Desculpe! Seu período de testes acabou." & vbLf & vbLf & _
                   "Caso tenha interesse em adquirir o Sistema de Gerenciamento sem Limitações, " & _
                   "entre em contato com a Zenretor Informática." & _
                   vbLf & vbLf & _
                   "                        Agradecemos sua compreensão." & vbLf & _
                   "          Zenretor Informática. Ideias Movem o Mundo!", MsgBoxStyle.Critical, "Zenretor - Sistema de Gerenciamento")

            Process.Start("http://www.sistema-gerenciamento.example/sistema")

            End
        End If
    End Sub

    Private Sub txtLogin_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLogin.TextChanged

    End Sub
    Private ReadOnly Property txt_login() As String
        Get
            Return txtLogin.Text
        End Get
    End Property
    Private Sub txtSenha_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


        If e.KeyCode = Keys.Enter Then

            entrarEnter()

        End If
    End Sub
    ''' <summary>
    ''' Runs the same validate-then-login sequence as btnLogar_Click, but does not refocus the
    ''' password box afterwards.
    ''' </summary>
    Private Sub entrarEnter()

        If Not ValidaCampos() Then
            Exit Sub
        Else
            PLogarSistema()
        End If
    End Sub

    ''' <summary>
    ''' This is the handler wired to the password box: Enter validates, logs in and then refocuses
    ''' the password box.
    ''' </summary>
    Private Sub txtSenha_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSenha.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Not ValidaCampos() Then
                Exit Sub
            Else
                PLogarSistema()
                txtSenha.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Reports whether the current Windows token is in the built-in Administrators role; any
    ''' exception, including access denial, yields False instead of propagating.
    ''' </summary>
    Public Function IsUsuarioAdministrado() As Boolean
        Try
            'Obter a identidade atual
            Dim identidade As WindowsIdentity = WindowsIdentity.GetCurrent()
            Dim principal As New WindowsPrincipal(identidade)
            'Verificar se o Admin é o membro da identidade
            Return principal.IsInRole(WindowsBuiltInRole.Administrator)
        Catch ex As UnauthorizedAccessException
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Environ("UserName") reads the USERNAME environment variable; together with the machine
        ' name it forms the string PLogarSistema compares.
        Label7.Text = Environ("UserName")
        Label8.Text = System.Environment.MachineName
    End Sub

    Public Sub Main()
        ' The trial start is taken from the creation time of the current working directory, not of
        ' the executable, so it depends on where the program is launched from.
        Dim objDate As Date = File.GetCreationTime(Directory.GetCurrentDirectory())

        Dim strTempPath As String = IO.Path.GetTempPath()

        ' When temp01.exe already sits in the temp folder, both branches show the expiry message,
        ' open the page, delete the C:\ marker if present and end, whether or not this process is
        ' that copy.
        If My.Computer.FileSystem.FileExists(strTempPath & "temp01.exe") = True Then
            If System.Reflection.Assembly.GetExecutingAssembly.Location <> strTempPath & "temp01.exe" Then
                MsgBox("Desculpe! Seu período de testes acabou." & vbLf & vbLf & _
                       "Caso tenha interesse em adquirir o Sistema de Gerenciamento sem Limitações, " & _
                       "entre em contato com a Zenretor Informática." & _
                       vbLf & vbLf & _
                       "                        Agradecemos sua compreensão." & vbLf & _
                       "          Zenretor Informática. Ideias Movem o Mundo!", MsgBoxStyle.Critical, "Zenretor - Sistema de Gerenciamento")

                Process.Start("http://www.sistema-gerenciamento.example/sistema")

                If My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\sistema.dsg") = True Then
                    Kill("C:\Sistema de Gerenciamento\sistema.dsg")
                End If
                End
            Else
                MsgBox("Desculpe! Seu período de testes acabou." & vbLf & vbLf & _
                       "Caso tenha interesse em adquirir o Sistema de Gerenciamento sem Limitações, " & _
                       "entre em contato com a Zenretor Informática." & _
                       vbLf & vbLf & _
                       "                        Agradecemos sua compreensão." & vbLf & _
                       "          Zenretor Informática. Ideias Movem o Mundo!", MsgBoxStyle.Critical, "Zenretor - Sistema de Gerenciamento")

                Process.Start("http://www.sistema-gerenciamento.example/sistema")

                If My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\sistema.dsg") = True Then
                    Kill("C:\Sistema de Gerenciamento\sistema.dsg")
                End If
                End

            End If
        Else
            ' Adds seven days and compares strictly with Today: a directory created on day 10
            ' passes through day 17 and fails from day 18. Formatting to a short date and parsing
            ' it back drops the time of day.
            If CDate(FormatDateTime(DateAdd(DateInterval.Day, 7, objDate), DateFormat.ShortDate)) < Today Then
                ' After expiry, the Program Files marker decides between relaunching from temp and
                ' ending with the message.
                If My.Computer.FileSystem.FileExists("C:\Program Files\Sistema de Gerenciamento\sistema.dsg") = True Then

                    If System.Reflection.Assembly.GetExecutingAssembly.Location <> strTempPath & "temp01.exe" Then

                        ' Starting temp01.exe and then ending hands control to the temp copy; that
                        ' copy's next Main call finds temp01.exe and takes the expiry branch
                        ' above.
                        If My.Computer.FileSystem.FileExists(strTempPath & "temp01.exe") = True Then
                            Process.Start(strTempPath & "temp01.exe")
                            End
                        Else
                            ' Copies Sistema de Gerenciamento.exe from the working directory, not
                            ' from the running assembly's location; AllDialogs shows the shell's
                            ' copy dialogs, and DoNothing ignores a user cancel instead of
                            ' throwing.
                            My.Computer.FileSystem.CopyFile(Directory.GetCurrentDirectory() & "\" & "Sistema de Gerenciamento.exe", strTempPath & "temp01.exe", FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
                            Process.Start(strTempPath & "temp01.exe")
                            End
                        End If
                    Else
                        ' This branch is reached only when the process is running as temp01.exe;
                        ' the C:\ marker is deleted, so the txtLogin_LostFocus check fails as well
                        ' from then on.
                        If My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\sistema.dsg") = True Then
                            Kill("C:\Sistema de Gerenciamento\sistema.dsg")
                            MsgBox("Desculpe! Seu período de testes acabou." & vbLf & vbLf & _
                                   "Caso tenha interesse em adquirir o Sistema de Gerenciamento sem Limitações, " & _
                                   "entre em contato com a Zenretor Informática." & _
                                   vbLf & vbLf & _
                                   "                        Agradecemos sua compreensão." & vbLf & _
                                   "          Zenretor Informática. Ideias Movem o Mundo!", MsgBoxStyle.Critical, "Zenretor - Sistema de Gerenciamento")

                            Process.Start("http://www.sistema-gerenciamento.example/sistema")

                            End
                        Else
                            MsgBox("Desculpe! Seu período de testes acabou." & vbLf & vbLf & _
                                   "Caso tenha interesse em adquirir o Sistema de Gerenciamento sem Limitações, " & _
                                   "entre em contato com a Zenretor Informática." & _
                                   vbLf & vbLf & _
                                   "                        Agradecemos sua compreensão." & vbLf & _
                                   "          Zenretor Informática. Ideias Movem o Mundo!", MsgBoxStyle.Critical, "Zenretor - Sistema de Gerenciamento")

                            Process.Start("http://www.sistema-gerenciamento.example/sistema")
                            End

                        End If

                    End If
                Else
                    MsgBox("Desculpe! Seu período de testes acabou." & vbLf & vbLf & _
                           "Caso tenha interesse em adquirir o Sistema de Gerenciamento sem Limitações, " & _
                           "entre em contato com a Zenretor Informática." & _
                           vbLf & vbLf & _
                           "                        Agradecemos sua compreensão." & vbLf & _
                           "          Zenretor Informática. Ideias Movem o Mundo!", MsgBoxStyle.Critical, "Zenretor - Sistema de Gerenciamento")

                    Process.Start("http://www.sistema-gerenciamento.example/sistema")
                    End

                End If

            End If
        End If

    End Sub

    Private Sub frmLogin_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Draws a one-pixel solid white border around the client area on every repaint.
        ControlPaint.DrawBorder(e.Graphics, ClientRectangle,
        Color.White, ButtonBorderStyle.Solid)
    End Sub

    ''' <summary>
    ''' The order matters: Validate commits pending control edits, EndEdit pushes them into the conf
    ''' row, and UpdateAll then writes every changed table in SistemaDataSet.
    ''' </summary>
    Private Sub ConfBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ConfBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub


    Private Sub Label12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub
End Class
