' A form that replaces the system's local database with a file the user picks, after they type the
' expected value into a hidden box. Load pauses the timer on FormCaixa and FormClosing restarts
' it, so that timer stays stopped for as long as this form is open. The button reveals the box.
' Pressing Enter checks the typed text. On a match, PCarregaImagemCliente copies the chosen file
' into place and then closes the form.
Imports System
Imports System.Data
Imports System.Windows.Forms

Public Class DatabaseSistema
    Private Sub DatabaseSistema_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the wrong-value close and the close after a replacement,
        ' so the timer always resumes.
        Call FormCaixa.Timer_1.Start()
    End Sub

    Private Sub DatabaseSistema_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)
        Call FormCaixa.Timer_1.Stop()
        Label1.Text = "Clique para Reparar Local"
        txtSenha.Visible = False
        btnLogar.Enabled = True
    End Sub

    Sub PCarregaImagemCliente()
        Dim cam As String = ""
        With New OpenFileDialog()
            .Filter = "Arquivos Zenretor Database (*.drs-Zenretor Reparo de Sistema; *.dsg-Zenretor Sistema de Gerenciamento; *.mdb-MSDatabase)|*.drs;*.dsg;*.mdb"
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) 'Seta o Diretório
            .FilterIndex = 1
            .Multiselect = False 'Permite que selecione apenas um arquivo
            .Title = "Zenretor Sistema de Gerenciamento - Selecione o Database para Reparar o Sistema"
            ' Cancelling the dialog takes the Else branch and exits with no file touched.
            If .ShowDialog() = DialogResult.OK Then
                cam = .FileName
                teste.Text = .FileName
                MsgBox("Database de Configuração:" & vbLf & vbLf & teste.Text & vbLf & vbLf & _
               "Status da Configuração: Copiado com Sucesso!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento")
                MsgBox("Alteração Feita no Sistema" & vbLf & _
                "Telefone do Suporte Zenretor: (00) 5555-0123", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento") 'Exibe uma mensagem de Rodapé      
                ' The picked file is copied to a temporary name first, so the live database is
                ' deleted only once a complete copy exists.
                Dim temp As String = "C:\Sistema de Gerenciamento\sistema.dsg.tmp"
                ' A leftover temporary file from an earlier run is removed so the copy starts with
                ' no existing target.
                If My.Computer.FileSystem.FileExists(temp) Then
                    Kill(temp)
                End If
                ' UICancelOption.DoNothing means a cancelled copy raises no exception; it leaves no
                ' temporary file, so the database stays as it is and the form stays open.
                My.Computer.FileSystem.CopyFile( _
                teste.Text, temp, _
                               Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, _
                Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                ' This check turns a cancelled copy into an early exit before the live database is
                ' deleted.
                If Not My.Computer.FileSystem.FileExists(temp) Then
                    Exit Sub
                End If
                ' MoveFile will not overwrite an existing destination, so the old database must be
                ' gone before the move.
                If My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\sistema.dsg") Then
                    Kill("C:\Sistema de Gerenciamento\sistema.dsg")
                Else
                End If
                My.Computer.FileSystem.MoveFile(temp, "C:\Sistema de Gerenciamento\sistema.dsg")
                ' Cancelling this companion copy is ignored, and the form still closes.
                My.Computer.FileSystem.CopyFile( _
                "C:\Program Files\Sistema de Gerenciamento\recdrs.mpxt", "C:\Sistema de Gerenciamento\sistema.mpxt", _
                Microsoft.VisualBasic.FileIO.UIOption.AllDialogs, _
                Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                Me.Close()
            Else
                Exit Sub
            End If

        End With
    End Sub

    Private Sub btnLogar_Click(sender As Object, e As EventArgs) Handles btnLogar.Click
        txtSenha.Visible = True
        ' Disabling the button stops repeat clicks from clearing the box partway through entry.
        btnLogar.Enabled = False
        Label1.Text = "Digite a Senha para Liberar"
        txtSenha.Text = ""
        txtSenha.Select()
    End Sub

    Private Sub txtSenha_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSenha.KeyDown
        ' Only Enter triggers the check, and any other key just edits the text.
        If e.KeyCode = Keys.Enter Then
            Dim senha As String = txtSenha.Text
            If senha = "1alt" Then
                txtSenha.Text = ""
                txtSenha.Visible = False
                Label1.Text = "Dúvidas? Fale com a Zenretor"
                Call PCarregaImagemCliente()
            Else 'Se a senha estivier errada realiza esse procedimento
                MsgBox("Solicite Ajuda Através do Suporte Técnico da Zenretor Informática." & vbLf & _
                      "Telefone do Suporte Zenretor: (00) 5555-0123", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Zenretor Sistema de Gerenciamento") 'Exibe uma mensagem de erro e Rodapé
                ' One wrong entry closes the form, so the user must reopen it to try again.
                Me.Close()
            End If
        End If
    End Sub

    Private Sub txtSenha_TextChanged(sender As Object, e As EventArgs) Handles txtSenha.TextChanged

    End Sub
End Class
