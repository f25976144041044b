' Runs a countdown screen that stays above other windows while FormCaixa is locked. Load puts 30
' in Label_3. Each Timer_1 tick subtracts one and reacts to particular values. The Paint handler
' draws a solid red border around the client area. The counter exists only as Label_3's text, so
' both handlers share it through implicit string-number conversion.
Imports System.Windows.Forms.ControlPaint
Imports System.Drawing
Imports Microsoft.VisualBasic
Public Class Fteste2

    ''' <summary>
    ''' Each tick lowers the counter by one. From 25 down, Label_4 hides and reappears in a new
    ''' colour every four ticks, then switches between black and red near the end.
    ''' </summary>
    Private Sub Timer_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_1.Tick
        Label_3.Text = Label_3.Text - 1
        ' 29 is the first value after Load's 30, so FormCaixa is disabled and dropped from the
        ' taskbar on the first tick.
        If Label_3.Text = 29 Then
            FormCaixa.ShowInTaskbar = False
            FormCaixa.Enabled = False
        End If
        If Label_3.Text = 26 Then
            Label_4.Hide()
        End If
        If Label_3.Text = 25 Then
            Label_4.Show()
            Label_4.ForeColor = Color.Fuchsia
        End If
        If Label_3.Text = 22 Then
            Label_4.Hide()
        End If
        If Label_3.Text = 21 Then
            Label_4.Show()
            Label_4.ForeColor = Color.BlueViolet
        End If
        If Label_3.Text = 18 Then
            Label_4.Hide()
        End If

        If Label_3.Text = 17 Then
            Label_4.Show()
            Label_4.ForeColor = Color.Green
        End If
        If Label_3.Text = 14 Then
            Label_4.Hide()
        End If

        If Label_3.Text = 13 Then
            Label_4.Show()
            Label_4.ForeColor = Color.Red
        End If
        If Label_3.Text = 10 Then
            Label_4.Hide()
            FormCaixa.Hide()
        End If
        If Label_3.Text = 8 Then
            Label_4.Show()
            Label_4.ForeColor = Color.Black
        End If
        If Label_3.Text = 7 Then
            Label_4.ForeColor = Color.Red
        End If
        If Label_3.Text = 6 Then
            Label_4.ForeColor = Color.Black
        End If

        ' Label_1 replaces Label_2 here; at 1 both give way to Label_f.
        If Label_3.Text = 5 Then
            Label_2.Hide()
            Label_1.Show()
            Label_f.Hide()
        End If
        If Label_3.Text = 4 Then
            Label_4.ForeColor = Color.Red
        End If
        If Label_3.Text = 3 Then
            Label_4.ForeColor = Color.Black
        End If
        If Label_3.Text = 1 Then
            Label_2.Hide()
            Label_1.Hide()
            Label_f.Show()
        End If
        ' This is compared as text. After 0, the next tick writes -1, which restores FormCaixa and
        ' closes this form after 31 ticks in total.
        If Label_3.Text = "-1" Then
            Label_3.Text = TimeString
            Dim horaIni = TimeString.TrimEnd()
            Label_3.Text = "0"

            FormCaixa.Show()
            FormCaixa.Enabled = True
            FormCaixa.ShowInTaskbar = True
            Me.Close()
        End If
    End Sub

    Private Sub Fteste2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Label_2.Show()
        Label_1.Hide()
        Label_f.Hide()
        ' This starting value decides which thresholds the countdown reaches and when.
        Label_3.Text = 30
    End Sub

    Private Sub fTeste2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        DrawBorder(e.Graphics, Me.ClientRectangle,
         Color.Red, ButtonBorderStyle.Solid)
    End Sub

End Class
