Public Class conf
    ''' <summary>
    ''' Path of the image chosen in PCarregaImagemCliente, read later by PGravaCliente. It is set
    ''' only after the Bitmap loads. While unset it is Nothing, which VB compares as equal to "", so
    ''' it counts as no image.
    ''' </summary>
    Dim strImgName As String
    ''' <summary>
    ''' Validate and EndEdit commit pending edits in the bound controls before UpdateAll writes
    ''' every dataset change back to the database.
    ''' </summary>
    Private Sub ConfBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ConfBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub conf_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Loads the conf table so the bound text boxes show any stored row, which the check below
        ' relies on.
        Me.ConfTableAdapter.Fill(Me.SistemaDataSet.conf)

        'Primeiro Dado? Quando O Programa Iniciar Pela Primeira Vez? Caso Não,
        'Remove Dado Passado e Obriga a Entrada De Novos Dados

        If Me.EstabelecimentoTextBox.Text <> "" Then
            ' The removal is only pending in the dataset until UpdateAll runs, so Validate and
            ' EndEdit must come first. The refill then leaves the form empty for fresh input.
            Me.ConfBindingSource.RemoveCurrent()
            Me.Validate()
            Me.ConfBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)
            Me.ConfTableAdapter.Fill(Me.SistemaDataSet.conf)
            MsgBox("Os Dados Atuais Foram Apagados, pois o Sistema Não Permite Múltiplos Dados.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            Me.EstabelecimentoTextBox.Focus()
            Me.EstabelecimentoTextBox.Select()
        Else
            MsgBox("Estes Dados Serão Usados Para Personalizar Seu Sistema.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
            Me.ConfBindingSource.AddNew()
            Me.EstabelecimentoTextBox.Focus()
            Me.EstabelecimentoTextBox.Select()
        End If

        ' The save button stays off until an image is picked in btnLoadImage_Click.
        Me.Button11.Enabled = False
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        PGravaCliente()
    End Sub

    Private Sub PGravaCliente()
        Dim blnGravado As Boolean = False
        Using cnn As OleDb.OleDbConnection = mdl.GetConnection
            Try
                cnn.Open()

                ' Without a chosen image nothing is inserted, and the closing message is not shown.
                If strImgName <> "" Then
                    ' A missing or locked file throws here and is caught below, leaving blnGravado
                    ' False.
                    Using fs As New IO.FileStream(strImgName, IO.FileMode.Open, IO.FileAccess.Read)

                        ' The upper bound is Length - 1, so a 1000-byte file gives indices 0 to
                        ' 999, exactly one slot per byte.
                        Dim ImgData(fs.Length - 1) As Byte
                        fs.Read(ImgData, 0, Convert.ToInt64(fs.Length))

                        Dim strSQL As String
                        ' OleDb binds ? placeholders by the order parameters are added, not by
                        ' their names, so the Add calls must follow the column list.
                        strSQL = "INSERT INTO conf (Estabelecimento, Endereco, Cidade, CNPJ, NdoCaixa, [Imagem]) VALUES (?,?,?,?,?,?)"

                        Dim Cmd As New OleDb.OleDbCommand(strSQL, cnn)
                        Cmd.Parameters.Add(New OleDb.OleDbParameter("@Estabelecimento", EstabelecimentoTextBox.Text))
                        Cmd.Parameters.Add(New OleDb.OleDbParameter("@Endereco", EnderecoTextBox.Text))
                        Cmd.Parameters.Add(New OleDb.OleDbParameter("@Cidade", CidadeTextBox.Text))
                        Cmd.Parameters.Add(New OleDb.OleDbParameter("@CNPJ", CNPJTextBox.Text))
                        Cmd.Parameters.Add(New OleDb.OleDbParameter("@NdoCaixa", NdoCaixaTextBox.Text))
                        ' Typed as Binary with a size equal to the array length so the whole image
                        ' is sent.
                        Cmd.Parameters.Add(New OleDb.OleDbParameter("@Imagem", OleDb.OleDbType.Binary, ImgData.Length)).Value = ImgData
                        Cmd.ExecuteNonQuery()
                        blnGravado = True
                        ImagemPictureBox.Image = Nothing
                    End Using
                End If

            Catch ex As Exception
                ' Any failure, from file access or the insert, is reported here and skips the
                ' restart below.
                MsgBox(ex.Message)
            Finally
                cnn.Close()
                ' Runs on success and failure alike, so a retry needs another image pick to
                ' re-enable the button.
                Me.Button11.Enabled = False
            End Try
        End Using

        ' End stops the whole process at once, so the new details are read on the next start. This
        ' only runs after a successful insert.
        If Not blnGravado Then Exit Sub
        MsgBox("Os Valores Atuais Foram Gravados no Sistema." & vbLf & "O Sistema Precisa Reiniciar Agora Para Validar os Novos Valores.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        End
    End Sub

    Private Sub btnLoadImage_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadImage.Click
        MsgBox("O Tamanho Recomendado é de 360px X 260px. Usando Imagens com Tamanhos e/ou Proporções Diferentes, o Sistema Redimensionará, Podendo Ocasionar Distorções.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        ' The button is enabled even if the dialog is then cancelled. A click with no image only
        ' disables it again.
        Me.Button11.Enabled = True
        PCarregaImagemCliente()
    End Sub

    Private Sub PCarregaImagemCliente()
        Dim ofdImg As New OpenFileDialog()
        Try
            ofdImg.Filter = "Imagens (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"

            If ofdImg.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The Bitmap is built before the path is stored, so a file that fails to load
                ' keeps the previous path.
                ImagemPictureBox.Image = New Bitmap(ofdImg.FileName)
                strImgName = ofdImg.FileName
            End If

        Catch ex As Exception
            MsgBox("jpg, bmp e gif São os Formatos Desejados." & vbLf & "Erro ao Carregar a Imagem Desejada." & "Verifique o Formato da Imagem.", MsgBoxStyle.Information, "Zenretor Sistema de Gerenciamento")
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub CNPJTextBox_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
