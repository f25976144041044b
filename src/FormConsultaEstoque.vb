Imports System.Data.OleDb

Public Class FormConsultaEstoque

    Private Sub FormConsultaEstoque_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.AutoGenerateColumns = False
        DataGridView1.DataSource = Nothing
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub

    Private Sub FormConsultaEstoque_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
    End Sub

    ''' <summary>
    ''' Lists the products whose name contains the typed text.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Blank or whitespace-only text empties the grid without querying.
        If Trim(TextBox1.Text) = "" Then
            DataGridView1.DataSource = Nothing
            Exit Sub
        End If

        ' Every keystroke opens a new connection and runs a new query.
        Using con As OleDbConnection = GetConnection()
            Try
                con.Open()
                Dim sql As String = "SELECT produtorecebido, precovenda, quantdadeestoque, codbarras FROM trecebermercadorias WHERE produtorecebido LIKE ?"
                Dim cmd As New OleDbCommand(sql, con)
                ' The search text is wrapped in % so LIKE matches anywhere in the name. For
                ' example, typing " arroz " searches for "%arroz%".
                cmd.Parameters.AddWithValue("?", "%" & Trim(TextBox1.Text) & "%")
                Dim da As New OleDbDataAdapter(cmd)
                Dim dt As New DataTable
                da.Fill(dt)
                DataGridView1.DataSource = dt
            Catch ex As Exception
                ' Any failure, including one to open the database, shows this same message. The
                ' grid keeps its previous rows.
                MsgBox("Produto Não Localizado!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            Finally
                con.Close()
            End Try
        End Using
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves into the grid only when the last search left rows in it.
            If DataGridView1.Rows.Count > 0 Then
                DataGridView1.Focus()
            Else
                MsgBox("Nenhum Produto Foi Localizado!", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            End If
        End If

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking the key handled keeps the grid from moving to the next row first. escolhe
            ' then reads the row the user chose.
            e.Handled = True
            escolhe()
        End If

        If e.KeyCode = Keys.Escape Then
            ' Esc in the grid returns to the search box. Esc in the box closes the form.
            TextBox1.Focus()
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        escolhe()
    End Sub

    ''' <summary>
    ''' Hands the chosen product's barcode to the till, whose code box looks it up.
    ''' </summary>
    Private Sub escolhe()
        ' There is no current row when the grid is empty or unbound.
        If DataGridView1.CurrentRow Is Nothing Then
            Exit Sub
        End If

        ' This writes into the default instance of FormCaixa, the till form that is already open.
        FormCaixa.codigodoproduto.Text = DataGridView1.CurrentRow.Cells("codbarras").Value.ToString
        Me.Close()
    End Sub

End Class
