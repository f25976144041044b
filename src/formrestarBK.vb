''' <summary>
''' Counts down in Label3 from 6, set on load, by one per Timer1 tick. At 4 it hides frmAdm, at 3
''' Label1 replaces Label2, and at 1 Labelf replaces both. At -1 it shows formrestart22, hides
''' frmAdm and closes itself. It stays topmost with a red border.
''' </summary>
Public Class formrestarBK


    ''' <summary>
    ''' Same countdown as formrestart. Timer1 ticks every second, so 6 down to -1 takes about 7 s.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Label3.Text is converted to a number for the subtraction, so 6 becomes 5 on the first
        ' tick; the checks below also compare numerically.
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
            formrestart22.Show()
            frmAdm.Hide()
            Me.Close()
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
