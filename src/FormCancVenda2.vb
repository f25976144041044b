Imports System.Data.OleDb

Public Class FormCancVenda2

    Private Sub FormCancVenda2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub

    Private Sub FormCancVenda2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
    End Sub

    ''' <summary>
    ''' Every closed sale writes its number into the idcancela column of tvendas, tvendas2 and
    ''' tcontas; cancelling removes the rows of that number from the three tables.
    ''' </summary>
    Private Sub btnconfirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconfirmar.Click

        ' The trimmed text goes to the database as a String parameter. Jet converts it when it
        ' compares it with idcancela.
        Dim venda As String = Trim(TextBox1.Text)

        ' A blank entry stops before the confirmation prompt. No connection is opened.
        If venda = "" Then
            MsgBox("Informe o Número da Venda Que Deseja Cancelar.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            TextBox1.Focus()
            Exit Sub
        End If

        ' intPergunta is the answer variable shared through the mdl module. Any other form that
        ' uses it sees this answer.
        intPergunta = MsgBox("Deseja Realmente Cancelar a Venda Nº " & venda & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Zenretor Sistema de Gerenciamento")

        If intPergunta <> MsgBoxResult.Yes Then
            TextBox1.Focus()
            Exit Sub
        End If

        ' This adds up the rows deleted across the three tables. For example, 3 + 0 + 1 gives 4.
        ' Only a total of 0 counts as not found.
        Dim excluidas As Integer = 0

        Using cn As OleDbConnection = GetConnection()
            Try
                cn.Open()

                ' Each DELETE runs as its own statement, in the order shown.
                For Each tabela As String In New String() {"tvendas", "tvendas2", "tcontas"}
                    Dim cmd As New OleDbCommand("DELETE FROM " & tabela & " WHERE idcancela = ?", cn)
                    ' OleDb binds the single ? by position, so the "?" name has no effect.
                    cmd.Parameters.AddWithValue("?", venda)
                    excluidas += cmd.ExecuteNonQuery()
                Next

            Catch ex As Exception
                MsgBox("A Venda Não Foi Cancelada!" & vbLf & ex.Message, MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
                ' Exit Sub inside the Using still runs the Finally block and then disposes the
                ' connection. The total is not reported after a failure.
                Exit Sub
            Finally
                cn.Close()
            End Try
        End Using

        If excluidas = 0 Then
            MsgBox("Venda Não Localizada!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        Else
            MsgBox("Venda Cancelada no Sistema!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            ' The number is cleared only after a success. After "not found", the typed number
            ' stays so it can be corrected.
            TextBox1.Text = ""
        End If
        TextBox1.Focus()

    End Sub

    Private Sub btnvoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvoltar.Click
        ' Leaving clears the box, so the next opening starts empty even if Load is skipped.
        TextBox1.Text = ""
        Me.Close()
    End Sub

End Class
