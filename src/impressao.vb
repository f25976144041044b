Imports System.Data.OleDb
Public Class impressao
    Private linha_atual As Integer = 0 'Proxima linha da grelha a imprimir
    Private pagina_atual As Integer = 1 'Numero da pagina a imprimir
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim larg_papel As Single = e.MarginBounds.Left 'Para definir a margem esquerda
        Dim alt_papel As Single = e.MarginBounds.Right 'Para definir a margem direita
        Dim topo_folha As Single = e.MarginBounds.Top 'Para definir a margem superior
        Dim fim_folha As Single = e.MarginBounds.Bottom 'Para definir a margem inferior
        Dim cont_linhas As Integer = 1 'Ja veremos para que serve!
        Dim y_alt As Integer = 250 'Alterar para ajustar a altura desejada
        Dim linha As New Pen(Color.BlueViolet, 2) 'Criar linha, podendo escolher cor
        Dim tam_letra As New Font("Arial", 9, FontStyle.Bold)
        Dim tam_letra_titulo As New Font("Arial", 15, FontStyle.Bold)
        Dim tam_letra_subtitulo As New Font("Arial", 10, FontStyle.Bold)
        Dim tam_letra_pq As New Font("Arial", 9)
        Dim tam_letra_dados As New Font("Arial", 9)
        ' Example: a 900-unit margin height and a 15-unit line height give 900 / 15 - 10 = 50.
        Dim total_de_linhas_por_pagina As Single = ((e.MarginBounds.Height / tam_letra_dados.GetHeight(e.Graphics)) - 10)  'Linhas da pagina

        e.Graphics.DrawLine(linha, larg_papel, 60, alt_papel, 60) 'Primeira linha no Inicio da Pagina(X,y,X,y)
        e.Graphics.DrawLine(linha, larg_papel, 160, alt_papel, 160) 'Segunda linha abaixo da primeira para definir o cabeçalho

        e.Graphics.DrawString("Listagem dos Médicos", tam_letra_titulo, Brushes.BlueViolet, larg_papel + 250, 80, New StringFormat)
        e.Graphics.DrawString(Date.Today, tam_letra_subtitulo, Brushes.Black, alt_papel - 150, 120, New StringFormat)
        ' These header x offsets (0, 150, 300) match the data columns drawn in the loop; change
        ' them together.
        e.Graphics.DrawString("Contribuinte : ", tam_letra, Brushes.Black, larg_papel, 170, New StringFormat)
        e.Graphics.DrawString("Nome : ", tam_letra, Brushes.Black, larg_papel + 150, 170, New StringFormat)
        e.Graphics.DrawString("Distrito : ", tam_letra, Brushes.Black, larg_papel + 300, 170, New StringFormat)
        e.Graphics.DrawLine(linha, larg_papel, 200, alt_papel, 200) 'Linha para separar o cabeçalho e o corpo

        If cont_linhas <= total_de_linhas_por_pagina Then
            ' RowCount - 2 skips the grid's last row, the blank new-row placeholder whose cells
            ' hold no value; with no data rows the loop never runs.
            For itens As Integer = linha_atual To TcartaoDataGridView.RowCount - 2
                ' Rows start at y 250 and step 25, so 26 rows fit below 900 (250 + 25 × 26 = 900).
                If y_alt < 900 Then
                    e.Graphics.DrawString(TcartaoDataGridView.Item(0, itens).Value.ToString, tam_letra, Brushes.Black, larg_papel, y_alt) 'Como vao cair os itens, tem que mudar 
                    e.Graphics.DrawString(TcartaoDataGridView.Item(1, itens).Value.ToString, tam_letra_dados, Brushes.Black, larg_papel + 150, y_alt) 'É feito aqui que define em qual coluna vai cair
                    e.Graphics.DrawString(TcartaoDataGridView.Item(2, itens).Value.ToString, tam_letra_dados, Brushes.Black, larg_papel + 300, y_alt)
                    y_alt += 25
                Else
                    total_de_linhas_por_pagina = cont_linhas
                    linha_atual = itens
                    e.HasMorePages = True
                    Exit For
                End If

                cont_linhas += 1

            Next
        End If
        Dim cont_paginas As Integer = pagina_atual
        e.Graphics.DrawLine(linha, larg_papel, fim_folha, alt_papel, fim_folha) 'Por ultimo, desenhar a linha de rodapé
        e.Graphics.DrawString(Date.Now.ToString, tam_letra_pq, Brushes.Black, larg_papel, fim_folha, New StringFormat)
        ' The page number counts up while HasMorePages asks for another page.
        e.Graphics.DrawString("Pag." & cont_paginas, tam_letra_pq, Brushes.Black, alt_papel, fim_folha, New StringFormat)
        If e.HasMorePages Then
            pagina_atual += 1
        Else
            linha_atual = 0
            pagina_atual = 1
        End If
        linha.Dispose()
        tam_letra.Dispose()
        tam_letra_titulo.Dispose()
        tam_letra_subtitulo.Dispose()
        tam_letra_pq.Dispose()
        tam_letra_dados.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The preview runs PrintPage once and Print runs it again; the row and page counters are
        ' reset after the last page, so each run starts fresh.
        PrintPreviewDialog1.ShowDialog()
        Dim impr As New PrintDialog
        impr.Document = PrintDocument1
        Dim r As DialogResult
        r = impr.ShowDialog()
        If r = DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub impressao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before RefreshReport because the report's DataSet1 reads the
        ' trecebermercadorias binding source; ClearBeforeFill replaces the rows on each load.
        Me.trecebermercadoriasTableAdapter.Fill(Me.SistemaDataSet.trecebermercadorias)
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)

        Me.ReportViewer1.RefreshReport()

        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        ' Relies on implicit string-to-integer conversion, so Option Strict must stay off.
        ReportViewer1.Height = "600"

    End Sub

    Private Sub TcartaoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the open cell edit and EndEdit pushes it to the DataSet before
        ' UpdateAll writes; only the tcartao adapter is assigned in the manager.
        Me.Validate()
        Me.TcartaoBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub
End Class
