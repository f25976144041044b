' Windows form that holds the single record of establishment settings: name, address, city, CNPJ,
' cash register number and a logo image. On load it clears any existing row through the bound
' dataset and starts a blank one. Fields unlock step by step: filling all five text boxes enables
' the image button, picking an image enables the save button, and saving inserts the row and
' offers a restart. The chosen image path is kept in a field between the picker and the insert.
Imports System.IO
Public Class conf1
    ''' <summary>
    ''' Full path of the image file the user last picked. PCarregaImagemCliente sets it and
    ''' PGravaCliente reads the file from it; while it is still Nothing, comparing it with "" in
    ''' Visual Basic gives equal.
    ''' </summary>
    Private strImgName As String

    Private Sub Conf1BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.Conf1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    ''' <summary>
    ''' Clearing the text box before Fill means that any non-empty text afterwards must have come
    ''' from a bound row loaded from the table.
    ''' </summary>
    Private Sub conf1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LimitesNaEscala(Me)


        EstabelecimentoTextBox.Text = ""

        Me.Conf1TableAdapter.Fill(Me.SistemaDataSet.conf1)
        If EstabelecimentoTextBox.Text <> "" Then
            ' Deletes the bound current row, then commits and refills so the table holds no
            ' settings row before a new one is inserted.
            Me.Conf1BindingSource.RemoveCurrent()
            ' Validate and EndEdit push pending control edits into the dataset, so UpdateAll sends
            ' the deletion to the database.
            Me.Validate()
            Me.Conf1BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            Me.Conf1TableAdapter.Fill(Me.SistemaDataSet.conf1)
            MsgBox("Os Dados Atuais Foram Apagados, Pois o Sistema Não Permite Múltiplos Dados.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")

            TextBox1.Text = ""

            EstabelecimentoTextBox.Focus()
            EstabelecimentoTextBox.Select()
        Else
            MsgBox("Estes Dados Serão Usados Para Personalizar Seu Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            ' Starts a blank bound row so the text boxes are editable for new data.
            Me.Conf1BindingSource.AddNew()
            EstabelecimentoTextBox.Focus()
            EstabelecimentoTextBox.Select()
        End If

        ' Both action buttons start disabled; destrava and the image picker enable them later.
        Button11.Enabled = False
        btnLoadImage.Enabled = False
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        PGravaCliente()
    End Sub
    Private Sub PGravaCliente()
        ' The CNPJ that gets saved is taken from TextBox1, which its LostFocus handler has already
        ' stripped of dots.
        CNPJTextBox.Text = TextBox1.Text
        Using Conn As OleDb.OleDbConnection = GetConnection()
            Try
                Conn.Open()
                ' A row is inserted only when an image has been chosen; with no path the Try block
                ' does nothing, yet the success prompt below still appears.
                If strImgName <> "" Then
                    Dim fs As FileStream = New FileStream(strImgName, FileMode.Open, FileAccess.Read)
                    ' The upper bound is Length minus 1, so the array holds exactly Length bytes;
                    ' for example, a 1024-byte file gives indexes 0 to 1023.
                    Dim bytImgData(fs.Length - 1) As Byte

                    Try
                        fs.Read(bytImgData, 0, Convert.ToInt32(fs.Length))
                    Finally
                        fs.Close()
                    End Try

                    ' OleDb binds the ? placeholders by position, so the parameters must be added
                    ' in column order; the names given to them are not used for matching.
                    Dim strSQL As String = "INSERT INTO conf1 (Estabelecimento, Endereco, Cidade, CNPJ, NdoCaixa, [Imagem]) VALUES (?,?,?,?,?,?)"
                    Dim cmdInsert As OleDb.OleDbCommand = New OleDb.OleDbCommand(strSQL, Conn)
                    cmdInsert.Parameters.Add(New OleDb.OleDbParameter("@Estabelecimento", EstabelecimentoTextBox.Text))
                    cmdInsert.Parameters.Add(New OleDb.OleDbParameter("@Endereco", EnderecoTextBox.Text))
                    cmdInsert.Parameters.Add(New OleDb.OleDbParameter("@Cidade", CidadeTextBox.Text))
                    cmdInsert.Parameters.Add(New OleDb.OleDbParameter("@CNPJ", CNPJTextBox.Text))
                    cmdInsert.Parameters.Add(New OleDb.OleDbParameter("@NdoCaixa", NdoCaixaTextBox.Text))
                    cmdInsert.Parameters.Add(New OleDb.OleDbParameter("@Imagem", OleDb.OleDbType.Binary, bytImgData.Length)).Value = bytImgData

                    cmdInsert.ExecuteNonQuery()
                    ImagemPictureBox.Image = Nothing


                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                ' Return leaves without showing the restart prompt, but Finally still runs first,
                ' closing the connection and disabling the save button.
                Return
            Finally
                Conn.Close()
                Button11.Enabled = False
            End Try

        End Using
        ' The restart prompt appears only after the Using block has finished and the connection
        ' has been released.
        mdl.intPerguntae = MsgBox("Os Valores Atuais Foram Gravados no Sistema." & vbLf & "O Sistema Precisa Reiniciar Agora Para Validar os Novos Valores.", MsgBoxStyle.Question, "Zenretor - Sistema de Gerenciamento")

        If mdl.intPerguntae = MsgBoxResult.Ok Then
            formrestart.Show()
            Me.Close()
        End If

    End Sub
    Private Sub btnLoadImage_Click(sender As Object, e As EventArgs) Handles btnLoadImage.Click
        MsgBox("O Tamanho Recomendado é de 360px X 260px. Usando Imagens com Tamanhos e/ou Proporções Diferentes, o Sistema Redimensionará, Podendo Ocasionar Distorções.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        ' The save button is enabled only if an image path was kept from an earlier pick, before
        ' the dialog opens again.
        Button11.Enabled = strImgName <> ""
        PCarregaImagemCliente()
    End Sub

    Private Sub PCarregaImagemCliente()
        Dim ofd As New OpenFileDialog
        Try
            ofd.Filter = "Imagens Suportadas (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            ofd.Title = "Zenretor Sistema de Gerenciamento - Carregar Logomarca do Cliente"
            If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Building the Bitmap first means an unreadable file raises an error before
                ' strImgName is updated, and the Catch then disables saving.
                ImagemPictureBox.Image = New Bitmap(ofd.FileName)
                strImgName = ofd.FileName
                Button11.Enabled = True
                btnLoadImage.Enabled = True
                Button11.Focus()
                Button11.Select()
            End If
        Catch ex As Exception
            MsgBox("jpg, bmp e gif São os Formatos Desejados." & vbLf & "Erro ao Carregar a Imagem Desejada. Verifique o Formato da Imagem.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            Button11.Enabled = False
            btnLoadImage.Enabled = True
        End Try
    End Sub

    Private Sub NdoCaixaTextBox_LostFocus(sender As Object, e As EventArgs) Handles NdoCaixaTextBox.LostFocus
        ' A non-numeric entry is cleared and focus is sent back, so destrava cannot treat the
        ' field as filled.
        If IsNumeric(NdoCaixaTextBox.Text) = False Then
            NdoCaixaTextBox.Text = ""
            MsgBox("Informação Necessária! Digite Apenas Números, Sem Pontos, Letras ou Símbolos.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            NdoCaixaTextBox.Select()
        End If
    End Sub

    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        ' Dots are removed before the check, so "12.345.678" becomes "12345678" and passes, while
        ' an entry with "/" or "-" fails and is cleared.
        TextBox1.Text = TextBox1.Text.Replace(".", "")
        If IsNumeric(TextBox1.Text) = False Then
            TextBox1.Text = ""
            MsgBox("Informação Necessária! Digite Apenas Números, Sem Pontos, Letras ou Símbolos.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            TextBox1.Select()
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub destrava()
        ' Runs on every text change in the five fields, so the image button becomes enabled once
        ' all of them are non-empty; this method never disables it again.
        If EstabelecimentoTextBox.Text <> "" And TextBox1.Text <> "" And CidadeTextBox.Text <> "" And EnderecoTextBox.Text <> "" And NdoCaixaTextBox.Text <> "" Then
            btnLoadImage.Enabled = True
        End If
    End Sub

    Private Sub EstabelecimentoTextBox_TextChanged(sender As Object, e As EventArgs) Handles EstabelecimentoTextBox.TextChanged
        destrava()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        destrava()
    End Sub

    Private Sub CidadeTextBox_TextChanged(sender As Object, e As EventArgs) Handles CidadeTextBox.TextChanged
        destrava()
    End Sub

    Private Sub EnderecoTextBox_TextChanged(sender As Object, e As EventArgs) Handles EnderecoTextBox.TextChanged
        destrava()
    End Sub

    Private Sub NdoCaixaTextBox_TextChanged(sender As Object, e As EventArgs) Handles NdoCaixaTextBox.TextChanged
        destrava()
    End Sub
End Class
