''' <summary>
''' Shows the details of one backup file at a fixed path and lets the user rebuild it from the
''' system data file. Clicking salvar hides the details and starts Timer1, which fills a progress
''' bar one step per tick. When the bar is full, Timer1 calls PGravaCliente to copy the data file
''' over the backup, and recarregarT then starts Timer2. Timer2 runs a two-tick countdown kept as
''' text in Label9: it redraws the details on the first tick and stops on the second. Load and
''' salvar_Click both reset Label9 to 2, and Button3 is enabled only while the backup file exists.
''' </summary>
Public Class formback

    Private Sub formback_Enter(sender As Object, e As EventArgs) Handles Me.Enter
        Refresh()
    End Sub

    Private Sub formback_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Refresh()
    End Sub

    Private Sub formback_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Timer2 ticks once a second, so the countdown from Label9 = 2 takes about two seconds.
        Timer2.Interval = 1000
        Label9.Text = 2
        Refresh()
        ProgressBar1.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        ' Both branches set the visibility of every detail label, so the form shows either the
        ' details or the Label5 warning, never a mix of the two.
        If My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\backup2.1.r1.bsg") = True Then
            Dim cr, lw As Date
            Label5.Visible = False
            cr = System.IO.File.GetCreationTime("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            lw = System.IO.File.GetLastWriteTime("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            ' The date and the time shown both come from the last-write time, so a replaced backup
            ' shows when it was last overwritten.
            Dim Dataf As Date = Format(lw, "Long Date")
            Dim datac As Date = Format(cr, "Long Date")
            Dim fs As System.IO.FileInfo
            fs = My.Computer.FileSystem.GetFileInfo("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            Label5.Visible = False
            Button3.Enabled = True
            Label2.Visible = True
            Label3.Visible = True
            Label4.Visible = True
            Label6.Visible = True
            Label1.Text = "Detalhes:"
            Label2.Text = "Data de Criação do Backup: " & Dataf
            Label3.Text = "Hora de Criação do Backup: " & lw.ToShortTimeString
            ' The byte count is divided by 1024 twice to give megabytes; 3,145,728 bytes shows as
            ' 3.00 Mb.
            Label4.Text = "Tamanho do Arquivo Gerado: " & FormatNumber((fs.Length / 1024) / 1024, 2) & " Mb"
            Label6.Text = "Status e Integridade do Arquivo de Backup: OK"
        Else
            Label5.Visible = True
            Button3.Enabled = False
            Label1.Text = "Atenção"
            Label2.Visible = False
            Label3.Visible = False
            Label4.Visible = False
            Label6.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Does the same display refresh as formback_Load but leaves the countdown and progress widgets
    ''' alone; Timer2_Tick calls it when the backup file is gone so the warning state appears.
    ''' </summary>
    Private Sub recarregar()
        Refresh()
        If My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\backup2.1.r1.bsg") = True Then
            Dim cr, lw As Date
            Label5.Visible = False
            cr = System.IO.File.GetCreationTime("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            lw = System.IO.File.GetLastWriteTime("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            Dim Dataf As Date = Format(lw, "Long Date")
            Dim datac As Date = Format(cr, "Long Date")
            Dim fs As System.IO.FileInfo
            fs = My.Computer.FileSystem.GetFileInfo("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            Label5.Visible = False
            Button3.Enabled = True
            Label2.Visible = True
            Label3.Visible = True
            Label4.Visible = True
            Label6.Visible = True
            Label1.Text = "Detalhes:"
            Label2.Text = "Data de Criação do Backup: " & Dataf
            Label3.Text = "Hora de Criação do Backup: " & lw.ToShortTimeString
            Label4.Text = "Tamanho do Arquivo Gerado: " & FormatNumber((fs.Length / 1024) / 1024, 2) & " Mb"
            Label6.Text = "Status e Integridade do Arquivo de Backup: OK"
        Else
            Label5.Visible = True
            Button3.Enabled = False
            Label1.Text = "Atenção"
            Label2.Visible = False
            Label3.Visible = False
            Label4.Visible = False
            Label6.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Copies sistema.dsg to the backup path through the shell copy dialog, then starts the
    ''' countdown that redraws the details.
    ''' </summary>
    Private Sub PGravaCliente()
        If (My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")) Then
            ' The copy overload has no overwrite flag, so the old file is moved aside first. If the
            ' copy dialog is then cancelled, DoNothing returns quietly and the old file is put back.
            Dim anterior As String = "C:\Sistema de Gerenciamento\backup2.1.r1.bsg.old"
            ' A leftover .old file from an earlier run would make File.Move fail, so it is deleted
            ' first.
            If System.IO.File.Exists(anterior) Then Kill(anterior)
            System.IO.File.Move("C:\Sistema de Gerenciamento\backup2.1.r1.bsg", anterior)
            Try
                My.Computer.FileSystem.CopyFile("C:\Sistema de Gerenciamento\sistema.dsg", "C:\Sistema de Gerenciamento\backup2.1.r1.bsg", FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            Finally
                ' This also runs when CopyFile throws, so the previous backup is restored before
                ' the exception leaves the method and recarregarT is skipped.
                If Not System.IO.File.Exists("C:\Sistema de Gerenciamento\backup2.1.r1.bsg") Then System.IO.File.Move(anterior, "C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            End Try
            ' The .old file is still here only when the new copy landed, since otherwise it was
            ' moved back; the success message therefore appears only after a real replacement.
            If System.IO.File.Exists(anterior) Then
                Kill(anterior)
                MsgBox("O Backup do Sistema de Gerenciamento" & vbLf & "Foi Atualizado Com Sucesso!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            End If
        Else
            ' With no earlier backup there is nothing to restore, so a cancelled dialog just
            ' leaves no file and shows no message.
            My.Computer.FileSystem.CopyFile("C:\Sistema de Gerenciamento\sistema.dsg", "C:\Sistema de Gerenciamento\backup2.1.r1.bsg", FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            If System.IO.File.Exists("C:\Sistema de Gerenciamento\backup2.1.r1.bsg") Then
                MsgBox("O Backup do Sistema de Gerenciamento" & vbLf & "Foi Executado Com Sucesso!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            End If
        End If
        recarregarT()
    End Sub

    ''' <summary>
    ''' Puts the form in its working state, with details hidden, Button3 off and progress shown; the
    ''' backup itself waits until Timer1 fills the bar.
    ''' </summary>
    Private Sub salvar_Click(sender As Object, e As EventArgs) Handles salvar.Click
        ' Resets the countdown so that Timer2_Tick counts down through 1 and 0 again after this
        ' backup.
        Label9.Text = 2
        ProgressBar1.Visible = True
        Label7.Visible = True
        Label5.Visible = False
        Button3.Enabled = False
        Label1.Text = "Atenção"
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label6.Visible = False
        Label8.Visible = True
        Timer1.Start()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
        ' Modeless: under Mono a Close() is dropped while another form is modal, and formrestart22 closes the admin area
        ' from inside this splash's countdown (the program then ends and the loader starts it again).
        formrestarBK.Show()
    End Sub

    Private Sub formback_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        Refresh()
    End Sub

    Private Sub salvar_Enter(sender As System.Object, e As System.EventArgs) Handles salvar.Enter
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The bar moves one step per tick; with a Maximum of 100, the copy starts on the hundredth
        ' tick and Label7 reads directly as a percentage.
        ProgressBar1.Increment(1)
        Label7.Text = ProgressBar1.Value & "%"
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ' Timer1 is stopped before PGravaCliente so that each full bar runs the copy only
            ' once.
            Timer1.Stop()
            Label8.Text = "Backup do Sistema Efetuado!"
            PGravaCliente()
        End If
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Dim timex As Integer = 1
        ' timex is 1 and Nothing as an Integer is 0, so this test always holds and every tick
        ' lowers Label9 by one.
        If timex > Nothing Then
            Label9.Text = Label9.Text - 1
        End If
        ' Label9's text is converted to a number for this comparison; from 2, the first tick gives
        ' 1 and redraws the details, and the second gives 0 and stops the timer.
        If Label9.Text = 1 Then
            ProgressBar1.Visible = False
            Label7.Visible = False
            Label8.Visible = False
            Dim cr, lw As Date
            ' A missing file, for example after a cancelled first copy, makes recarregar show the
            ' warning instead; Exit Sub skips only the stop check, which fires at 0 and not at 1.
            If Not My.Computer.FileSystem.FileExists("C:\Sistema de Gerenciamento\backup2.1.r1.bsg") Then
                recarregar()
                Exit Sub
            End If
            ' This runs only after PGravaCliente has attempted the copy and started Timer2 through
            ' recarregarT.
            cr = System.IO.File.GetCreationTime("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            lw = System.IO.File.GetLastWriteTime("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            Dim Dataf As Date = Format(lw, "Long Date")
            Dim datac As Date = Format(cr, "Long Date")
            Dim fs As System.IO.FileInfo
            fs = My.Computer.FileSystem.GetFileInfo("C:\Sistema de Gerenciamento\backup2.1.r1.bsg")
            Label5.Visible = False
            Button3.Enabled = True
            Label2.Visible = True
            Label3.Visible = True
            Label4.Visible = True
            Label6.Visible = True
            Label1.Text = "Detalhes:"
            Label2.Text = "Data de Criação do Backup: " & Dataf
            Label3.Text = "Hora de Criação do Backup: " & lw.ToShortTimeString
            Label4.Text = "Tamanho do Arquivo Gerado: " & FormatNumber((fs.Length / 1024) / 1024, 2) & " Mb"
            Label6.Text = "Status e Integridade do Arquivo de Backup: OK"
        End If
        ' At 0 the countdown ends; a later salvar_Click sets Label9 back to 2 before Timer2 is
        ' started again.
        If Label9.Text = 0 Then
            Timer2.Stop()
        End If
    End Sub
    ''' <summary>
    ''' Starts the two-second countdown that refreshes the details after a copy attempt.
    ''' </summary>
    Private Sub recarregarT()
        Timer2.Start()
    End Sub
End Class
