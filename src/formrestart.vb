''' <summary>
''' Counts down in Label3 from 6 by one per Timer1 tick: frmAdm hides at 4, Label1 replaces Label2
''' at 3, and Labelf replaces both at 1. At -1 the label resets to 0 and formrestart2 appears, whose
''' load restarts the application. This form does not close itself. It stays topmost inside a red
''' border.
''' </summary>
Public Class formrestart
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label3.Text = Label3.Text - 1
        If Label3.Text = 4 Then
            frmAdm.Hide()

        End If
        If Label3.Text = 3 Then
            Label2.Hide()
            Label1.Show()
            Labelf.Hide()

        End If

        If Label3.Text = 1 Then
            Label2.Hide()
            Label1.Hide()
            Labelf.Show()

        End If

        If Label3.Text = "-1" Then
            Label3.Text = TimeString()
            TimeString.TrimEnd()
            Label3.Text = "0"
            formrestart2.Show()
        End If
    End Sub

    Private Sub formrestart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Label2.Show()
        Label1.Hide()
        Labelf.Hide()
        Label3.Text = 6
    End Sub

    Private Sub formrestart_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, System.Drawing.Color.Red, ButtonBorderStyle.Solid)
    End Sub
End Class
