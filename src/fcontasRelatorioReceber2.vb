''' <summary>
''' Builds per-operator sales reports from the data set SistemaDataSet. On load it fills every table
''' and sums each operator's sales into two parallel helper grids, DataGridView2 for names and
''' DataGridView3 for totals. It then copies them row by row into the striped summary grid
''' DataGridView1 and lists the operator names in cmbComponentes. Choosing a name copies it into
''' OperadorToolStripTextBox, which the toolstrip buttons pass to FillByDadosOp; ToolStripButton3
''' also sums the current year's sales per month into twelve text boxes. checkMostrar rebuilds the
''' same grids either from every user or from the FillByOPerador subset, so users and sales must be
''' loaded before totals, and the helper grids before DataGridView1.
''' </summary>
Public Class fcontasRelatorioReceber2
    Private Sub TvendasBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits the value still being edited in the focused control, and EndEdit pushes
        ' the binding source's pending row edit into the data set. Only then does UpdateAll see
        ' that edit when it writes the changes of SistemaDataSet back to the database, so this
        ' order must be kept.
        Me.Validate()
        Me.TvendasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SistemaDataSet)

    End Sub

    Private Sub fcontasRelatorioReceber2_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub fcontasRelatorioReceber2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The hidden users grid is only read. Under Mono a grid with a new-user row starts a new user when the rows
        ' arrive and then keeps stale rows after each refill, so it gets no new-user row.
        Me.UsuariosDataGridView.AllowUserToAddRows = False
        ' The total loops below read UsuariosDataGridView and Tvendas2DataGridView, so every table
        ' load happens before them.
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
        Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
        Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
        Try
            ' This query reloads the users table after the full Fill above, so the operator totals
            ' and the combo list are built from its result; a failure only shows its message and
            ' the load goes on.
            Me.UsuariosTableAdapter.FillByOPerador(Me.SistemaDataSet.usuarios)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        '////////////outra mostrando valores///////////////////
        Me.DataGridView2.ColumnCount = 1
        Me.DataGridView2.Columns(0).Name = "Operadores"

        Me.DataGridView3.ColumnCount = 1
        Me.DataGridView3.Columns(0).Name = "Valores"

        ' i1 is a string that late binding treats as a number: Rows(i1) converts it back to an
        ' integer row index. It is set to the current row's index at the top of each pass.
        Dim i1 As String = "0"
        For Each row1 As DataGridViewRow In UsuariosDataGridView.Rows
            i1 = row1.Index


            ' Column 1 of the users grid holds the name matched against the sales rows. A Nothing
            ' cell compares equal to "" in Visual Basic, so a user without a name is skipped in
            ' both parallel grids, and the two stay aligned.
            If Not UsuariosDataGridView.Rows(i1).Cells(1).Value = "" Then
                Dim cbx As String = UsuariosDataGridView.Rows(i1).Cells(1).Value
                DataGridView2.Rows.Add(New Object() {cbx})
                ' The string "0" converts to a Decimal zero, and the total restarts for each user.
                Dim valorTotal As Decimal = "0"
                '==============================================================================================================================

                For Each row2 As DataGridViewRow In Tvendas2DataGridView.Rows
                    ' Each sales row whose column 37 equals the user's name adds its column 32
                    ' value. For example, sales of 10.50 and 4.50 under one name give 15.00, shown
                    ' in the current culture's currency format by "C". A user with no sales still
                    ' gets a row with a zero total.
                    If row2.Cells("DataGridViewTextBoxColumn37").Value = UsuariosDataGridView.Rows(i1).Cells(1).Value Then
                        valorTotal += row2.Cells("DataGridViewTextBoxColumn32").Value
                    End If

                Next

                '===========================================================================================================================
                Dim cbx1 As String = valorTotal.ToString("C")
                ' The total is stored as formatted currency text, not as a number, and the copy
                ' loop below converts it back.
                DataGridView3.Rows.Add(New Object() {cbx1})

                cbx = "0"
            End If
        Next

        '/////////////////////////////////////////////////////////////////
        'end

        Me.DataGridView1.ColumnCount = 2
        ' DataGridView1 gets two named columns: the operator and that operator's sales total.
        Me.DataGridView1.Columns(0).Name = "Operadores"
        Me.DataGridView1.Columns(1).Name = "Histórico de Vendas"
        Me.DataGridView1.Columns(0).Width = 150
        Me.DataGridView1.Columns(1).Width = 150
        '/////////////////////////////////////////////////////////////////
        'end

        Dim i As String = "0"
        ' i counts the rows copied so far. It indexes the same row in DataGridView2, DataGridView3
        ' and DataGridView1, so the three grids have to grow together from the start.
        For Each row As DataGridViewRow In DataGridView2.Rows


            If Not row.Cells(0).Value = "" Then
                ' Assigning the currency text from DataGridView3 to a Double converts it back to a
                ' number by late binding before it is formatted again for DataGridView1.
                Dim cbx As Double = DataGridView3.Rows(i).Cells(0).Value
                Dim linha As String() = {DataGridView2.Rows(i).Cells(0).Value, cbx.ToString("C")}
                Me.DataGridView1.Rows.Add(linha)

                Dim num As Double
                ' Rows.Count is read right after the add, so its parity picks the stripe. A count
                ' of 2 gives CornflowerBlue with black text; a count of 3 gives Navy with white
                ' text.
                num = DataGridView1.Rows.Count


                If num Mod 2 = 0 Then
                    DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.CornflowerBlue
                    DataGridView1.Rows(i).Cells(1).Style.BackColor = Color.CornflowerBlue
                    DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.Black
                    DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Black
                    'seleção
                    DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSkyBlue
                    ' Both branches set the same selection colors, full-row selection and fixed
                    ' column widths on every pass; only the cell colors differ between them.
                    DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
                    DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DataGridView1.AllowUserToResizeColumns = False
                    ' Clearing the current row's selection leaves no row highlighted over the
                    ' stripes after each add.
                    DataGridView1.CurrentRow.Selected = False

                Else
                    DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.Navy
                    DataGridView1.Rows(i).Cells(1).Style.BackColor = Color.Navy
                    DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.White
                    DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.White
                    'seleção
                    DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSkyBlue
                    DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
                    DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DataGridView1.AllowUserToResizeColumns = False
                    DataGridView1.CurrentRow.Selected = False

                End If


                ' i is text. Adding one converts it to a number and stores the result back as
                ' text, ready for the next Rows(i) lookup.
                i += 1
            End If

        Next
        ' The operator combo is filled only after the grids are built.
        recarrega()


    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' This handler runs the same FillByOPerador reload as the one in the load handler, showing
    ''' only the message on failure.
    ''' </summary>
    Private Sub FillByOPeradorToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.UsuariosTableAdapter.FillByOPerador(Me.SistemaDataSet.usuarios)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Reloads the users table through FillByOPerador and binds cmbComponentes to the distinct
    ''' names found in column 21 of the users grid. When the binding changes the selected item,
    ''' cmbComponentes_SelectedIndexChanged copies that name into OperadorToolStripTextBox.
    ''' </summary>
    Private Sub recarrega()
        Try
            Me.UsuariosTableAdapter.FillByOPerador(Me.SistemaDataSet.usuarios)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        'matriz temp
        Dim matrizTempOperador As New List(Of String)()

        For Each row As DataGridViewRow In UsuariosDataGridView.Rows

            ' Nothing cells are skipped, and Contains keeps only the first copy of each name in
            ' grid order, using exact, case-sensitive string equality. For example, Ana, Bia, Ana
            ' and Nothing give the list Ana, Bia. A new list is built and bound on each call.
            If row.Cells("DataGridViewTextBoxColumn21").Value IsNot Nothing AndAlso Not matrizTempOperador.Contains(row.Cells("DataGridViewTextBoxColumn21").Value.ToString()) Then
                'add dados
                matrizTempOperador.Add(row.Cells("DataGridViewTextBoxColumn21").Value.ToString())
            End If
        Next row

        'vincula matrais
        cmbComponentes.DataSource = matrizTempOperador
    End Sub

    ''' <summary>
    ''' Unlike recarrega, this reloads every table with the plain Fill and never calls
    ''' FillByOPerador. The combo therefore lists names from every user in the users table.
    ''' </summary>
    Private Sub recarrega1()
        Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
        Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
        Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
        Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)

        'matriz temp
        Dim matrizTempOperador As New List(Of String)()

        For Each row As DataGridViewRow In UsuariosDataGridView.Rows

            If row.Cells("DataGridViewTextBoxColumn21").Value IsNot Nothing AndAlso Not matrizTempOperador.Contains(row.Cells("DataGridViewTextBoxColumn21").Value.ToString()) Then
                'add dados
                matrizTempOperador.Add(row.Cells("DataGridViewTextBoxColumn21").Value.ToString())
            End If
        Next row

        'vincula matrais
        cmbComponentes.DataSource = matrizTempOperador
    End Sub

    ''' <summary>
    ''' Reloads tvendas2 through FillByDadosOp, passing the current text of OperadorToolStripTextBox
    ''' as its argument; a failure only shows its message.
    ''' </summary>
    Private Sub FillByDadosOpToolStripButton_Click(sender As System.Object, e As System.EventArgs) Handles FillByDadosOpToolStripButton.Click
        Try
            'vendas2
            Me.Tvendas2TableAdapter.FillByDadosOp(Me.SistemaDataSet.tvendas2, OperadorToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub cmbComponentes_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbComponentes.SelectedIndexChanged
        ' Copies the chosen name into the toolstrip box that the FillByDadosOp buttons read.
        ' Typing in that box afterwards makes it differ from cmbComponentes.Text, which the
        ' monthly report still filters on.
        OperadorToolStripTextBox.Text = cmbComponentes.Text
    End Sub


    ''' <summary>
    ''' Runs the same FillByDadosOp reload as FillByDadosOpToolStripButton_Click.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            'vendas2
            Me.Tvendas2TableAdapter.FillByDadosOp(Me.SistemaDataSet.tvendas2, OperadorToolStripTextBox.Text)

        Catch ex As Exception

            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reloads tvendas2 for the operator in the toolstrip box, then runs twelve passes over
    ''' Tvendas2DataGridView, one for each month of the current year. Each pass writes one month's
    ''' currency total into its own text box.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        '////////////////////////////////////////////////////////////////////////
        'vendas2
        Try
            'vendas2
            Me.Tvendas2TableAdapter.FillByDadosOp(Me.SistemaDataSet.tvendas2, OperadorToolStripTextBox.Text)

        Catch ex As Exception

            MessageBox.Show(ex.Message)
        End Try


        ' The group title names the operator taken from the combo, the same name every month
        ' filter below compares against.
        GroupBox2.Text = "Relatório Anual do Operador(a) " & cmbComponentes.Text


        'relatório JANEIRO//////////////////////////////////////////////////////////////////////////////////////////////

        Dim ValorJan1 As Decimal
        Dim anoA As String
        ' DatePart gives the current year as a number, stored here as text; the comparisons below
        ' convert it back by late binding. Each month block recomputes the same year.
        anoA = DatePart(DateInterval.Year, Today)

        For Each RowJan As DataGridViewRow In Tvendas2DataGridView.Rows
            ' A row counts for January when column 37 equals the selected operator and column 31
            ' falls in the current year and in month 1. And, unlike AndAlso, evaluates all three
            ' tests on every row.
            If RowJan.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowJan.Cells("DataGridViewTextBoxColumn31").Value) = anoA And
                DatePart(DateInterval.Month, RowJan.Cells("DataGridViewTextBoxColumn31").Value) = 1 Then


                ' The Decimal local starts at zero without an explicit value, so a month with no
                ' matching sales shows a zero currency amount. For example, two January sales of
                ' 30 and 12 give 42.
                ValorJan1 += RowJan.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        ' The month-to-box order is irregular. From January to December the totals go to TextBox4,
        ' 11, 3, 14, 10, 5, 2, 13, 12, 9, 1 and 8.
        TextBox4.Text = ValorJan1.ToString("C")
        'relatório JANEIRO//////////////////////////////////////////////////////////////////////////////////////////////

        'relatório FEVEREIRO
        Dim ValorFev2 As Decimal
        Dim anoB As String
        anoB = DatePart(DateInterval.Year, Today)

        For Each RowFev As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test as January with month 2. A sale dated in February of last year matches no
            ' box at all.
            If RowFev.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowFev.Cells("DataGridViewTextBoxColumn31").Value) = anoB And
                DatePart(DateInterval.Month, RowFev.Cells("DataGridViewTextBoxColumn31").Value) = 2 Then

                ' Adds column 32 of each February match to ValorFev2.
                ValorFev2 += RowFev.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox11.Text = ValorFev2.ToString("C")
        'end

        'relatório MARÇO
        Dim ValorMar3 As Decimal
        Dim anoC As String
        anoC = DatePart(DateInterval.Year, Today)

        For Each RowMar As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 3. For example, a sale of 20 dated in March of this year for
            ' the chosen operator adds 20 to ValorMar3 only.
            If RowMar.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowMar.Cells("DataGridViewTextBoxColumn31").Value) = anoC And
                DatePart(DateInterval.Month, RowMar.Cells("DataGridViewTextBoxColumn31").Value) = 3 Then

                ValorMar3 += RowMar.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox3.Text = ValorMar3.ToString("C")
        'end

        'relatório ABRIL
        Dim ValorAbr4 As Decimal
        Dim anoD As String
        anoD = DatePart(DateInterval.Year, Today)

        For Each RowAbr As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 4, totalled into TextBox14.
            If RowAbr.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowAbr.Cells("DataGridViewTextBoxColumn31").Value) = anoD And
                DatePart(DateInterval.Month, RowAbr.Cells("DataGridViewTextBoxColumn31").Value) = 4 Then

                ValorAbr4 += RowAbr.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox14.Text = ValorAbr4.ToString("C")
        'end

        'relatório MAIO
        Dim ValorMai5 As Decimal
        Dim anoF As String
        anoF = DatePart(DateInterval.Year, Today)

        For Each RowMai As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 5, totalled into TextBox10.
            If RowMai.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowMai.Cells("DataGridViewTextBoxColumn31").Value) = anoF And
                DatePart(DateInterval.Month, RowMai.Cells("DataGridViewTextBoxColumn31").Value) = 5 Then

                ValorMai5 += RowMai.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox10.Text = ValorMai5.ToString("C")
        'end

        'relatório JUNHO
        Dim ValorJun6 As Decimal
        Dim anoM As String
        anoM = DatePart(DateInterval.Year, Today)

        For Each RowJun As DataGridViewRow In Tvendas2DataGridView.Rows
            ' Same test with month 6, totalled into TextBox5.
            If RowJun.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowJun.Cells("DataGridViewTextBoxColumn31").Value) = anoM And
                DatePart(DateInterval.Month, RowJun.Cells("DataGridViewTextBoxColumn31").Value) = 6 Then


                ValorJun6 += RowJun.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox5.Text = ValorJun6.ToString("C")
        'end

        'relatório JULHO
        Dim ValorJul7 As Decimal
        Dim anoH As String
        anoH = DatePart(DateInterval.Year, Today)

        For Each RowJul As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 7, totalled into TextBox2.
            If RowJul.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowJul.Cells("DataGridViewTextBoxColumn31").Value) = anoH And
                DatePart(DateInterval.Month, RowJul.Cells("DataGridViewTextBoxColumn31").Value) = 7 Then

                ValorJul7 += RowJul.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox2.Text = ValorJul7.ToString("C")
        'end

        'relatório AGOSTO
        Dim ValorAgu8 As Decimal
        Dim anoC1 As String
        anoC1 = DatePart(DateInterval.Year, Today)

        For Each RowAgu As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 8, totalled into TextBox13.
            If RowAgu.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowAgu.Cells("DataGridViewTextBoxColumn31").Value) = anoC1 And
                DatePart(DateInterval.Month, RowAgu.Cells("DataGridViewTextBoxColumn31").Value) = 8 Then

                ValorAgu8 += RowAgu.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox13.Text = ValorAgu8.ToString("C")
        'end

        'relatório SETEMBRO
        Dim ValorSet9 As Decimal
        Dim anoD1 As String
        anoD1 = DatePart(DateInterval.Year, Today)

        For Each RowSet As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 9, totalled into TextBox12.
            If RowSet.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowSet.Cells("DataGridViewTextBoxColumn31").Value) = anoD1 And
                DatePart(DateInterval.Month, RowSet.Cells("DataGridViewTextBoxColumn31").Value) = 9 Then

                ValorSet9 += RowSet.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox12.Text = ValorSet9.ToString("C")
        'end

        'relatório OUTUBRO
        Dim ValorOut10 As Decimal
        Dim anoE As String
        anoE = DatePart(DateInterval.Year, Today)

        For Each RowOut As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 10, totalled into TextBox9.
            If RowOut.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowOut.Cells("DataGridViewTextBoxColumn31").Value) = anoE And
                DatePart(DateInterval.Month, RowOut.Cells("DataGridViewTextBoxColumn31").Value) = 10 Then

                ValorOut10 += RowOut.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox9.Text = ValorOut10.ToString("C")
        'end

        'relatório NOVEMBRO
        Dim ValorNov11 As Decimal
        Dim anoF1 As String
        anoF1 = DatePart(DateInterval.Year, Today)

        For Each RowNov As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 11, totalled into TextBox1.
            If RowNov.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowNov.Cells("DataGridViewTextBoxColumn31").Value) = anoF1 And
                DatePart(DateInterval.Month, RowNov.Cells("DataGridViewTextBoxColumn31").Value) = 11 Then

                ValorNov11 += RowNov.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox1.Text = ValorNov11.ToString("C")
        'end

        'relatório DEZEMBRO
        Dim ValorDez12 As Decimal
        Dim anoG As String
        anoG = DatePart(DateInterval.Year, Today)

        For Each RowDez As DataGridViewRow In Tvendas2DataGridView.Rows

            ' Same test with month 12, totalled into TextBox8. This is the last pass, so all
            ' twelve boxes now reflect the reloaded rows.
            If RowDez.Cells("DataGridViewTextBoxColumn37").Value = cmbComponentes.Text And
                DatePart(DateInterval.Year, RowDez.Cells("DataGridViewTextBoxColumn31").Value) = anoG And
                DatePart(DateInterval.Month, RowDez.Cells("DataGridViewTextBoxColumn31").Value) = 12 Then

                ValorDez12 += RowDez.Cells("DataGridViewTextBoxColumn32").Value

            End If

        Next
        TextBox8.Text = ValorDez12.ToString("C")
        'end

        Label7.Select()

    End Sub
    ''' <summary>
    ''' Restores the plain group title and blanks the twelve month boxes that ToolStripButton3
    ''' fills, in the same January-to-December order.
    ''' </summary>
    Sub zerar()
        '///////////////////////////////////////////////////////////////////////
        GroupBox2.Text = "Relatório Anual do Operador"
        TextBox4.Text = ""
        TextBox11.Text = ""
        TextBox3.Text = ""
        TextBox14.Text = ""
        TextBox10.Text = ""
        TextBox5.Text = ""
        TextBox2.Text = ""
        TextBox13.Text = ""
        TextBox12.Text = ""
        TextBox9.Text = ""
        TextBox1.Text = ""
        TextBox8.Text = ""
        '///////////////////////////////////////////////////////////////////////
    End Sub
    ''' <summary>
    ''' Rebuilds the operator totals from scratch. When checked, it uses every user and refreshes
    ''' the combo through recarrega1. When unchecked, it reloads the users through FillByOPerador
    ''' and refreshes the combo through recarrega.
    ''' </summary>
    Private Sub checkMostrar_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles checkMostrar.CheckedChanged

        If checkMostrar.Checked = True Then
            '////////////////////////////////////////////////////////////////////
            Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
            Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
            Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
            Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
            Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
            Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
            '////////////////////////////////////////////////////////////////////
            DataGridView2.ColumnCount = 0
            DataGridView3.ColumnCount = 0
            DataGridView1.ColumnCount = 0
            '////////////////////////////////////////////////////////////////////
            Me.DataGridView2.ColumnCount = 1
            Me.DataGridView2.Columns(0).Name = "Operadores"
            Me.DataGridView3.ColumnCount = 1
            Me.DataGridView3.Columns(0).Name = "Valores"

            Dim i1 As String = "0"
            For Each row1 As DataGridViewRow In UsuariosDataGridView.Rows
                i1 = row1.Index


                ' Same per-user total as in the load handler, here over the full users table
                ' loaded just above.
                If Not UsuariosDataGridView.Rows(i1).Cells(1).Value = "" Then
                    Dim cbx As String = UsuariosDataGridView.Rows(i1).Cells(1).Value
                    DataGridView2.Rows.Add(New Object() {cbx})
                    Dim valorTotal As Decimal = "0"
                    '==============================================================================================================================

                    For Each row2 As DataGridViewRow In Tvendas2DataGridView.Rows
                        If row2.Cells("DataGridViewTextBoxColumn37").Value = UsuariosDataGridView.Rows(i1).Cells(1).Value Then
                            valorTotal += row2.Cells("DataGridViewTextBoxColumn32").Value
                        End If

                    Next

                    '===========================================================================================================================
                    Dim cbx1 As String = valorTotal.ToString("C")
                    DataGridView3.Rows.Add(New Object() {cbx1})

                    cbx = "0"
                End If
            Next

            '/////////////////////////////////////////////////////////////////
            'end

            Me.DataGridView1.ColumnCount = 2
            Me.DataGridView1.Columns(0).Name = "Operadores"
            Me.DataGridView1.Columns(1).Name = "Histórico de Vendas"
            Me.DataGridView1.Columns(0).Width = 150
            Me.DataGridView1.Columns(1).Width = 150
            '/////////////////////////////////////////////////////////////////
            'end

            Dim i As String = "0"
            For Each row As DataGridViewRow In DataGridView2.Rows


                If Not row.Cells(0).Value = "" Then
                    ' Same copy and striping as in the load handler. Because DataGridView1 was
                    ' emptied, its row count again starts at one.
                    Dim cbx As Double = DataGridView3.Rows(i).Cells(0).Value
                    Dim linha As String() = {DataGridView2.Rows(i).Cells(0).Value, cbx.ToString("C")}
                    Me.DataGridView1.Rows.Add(linha)

                    Dim num As Double
                    num = DataGridView1.Rows.Count


                    If num Mod 2 = 0 Then
                        DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.CornflowerBlue
                        DataGridView1.Rows(i).Cells(1).Style.BackColor = Color.CornflowerBlue
                        DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.Black
                        DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Black
                        'seleção
                        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSkyBlue
                        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
                        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                        DataGridView1.AllowUserToResizeColumns = False
                        DataGridView1.CurrentRow.Selected = False

                    Else
                        DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.Navy
                        DataGridView1.Rows(i).Cells(1).Style.BackColor = Color.Navy
                        DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.White
                        DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.White
                        'seleção
                        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSkyBlue
                        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
                        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                        DataGridView1.AllowUserToResizeColumns = False
                        DataGridView1.CurrentRow.Selected = False

                    End If


                    i += 1
                End If

            Next
            ' recarrega1 reloads all tables once more, then rebinds the combo to names from every
            ' user.
            recarrega1()


        Else
            'inclui não ADM
            '////////////////////////////////////////////////////////////////////
            Me.UsuariosTableAdapter.Fill(Me.SistemaDataSet.usuarios)
            Me.TcontasTableAdapter.Fill(Me.SistemaDataSet.tcontas)
            Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
            Me.TcartaoTableAdapter.Fill(Me.SistemaDataSet.tcartao)
            Me.Tvendas2TableAdapter.Fill(Me.SistemaDataSet.tvendas2)
            Me.TvendasTableAdapter.Fill(Me.SistemaDataSet.tvendas)
            '////////////////////////////////////////////////////////////////////
            'não inclui o abaixo
            Try
                ' Unlike the checked branch, this narrows the users table to the FillByOPerador
                ' result, so the totals and the combo cover only that subset.
                Me.UsuariosTableAdapter.FillByOPerador(Me.SistemaDataSet.usuarios)

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            '/////////////////////////////////////////////////////////////////////
            DataGridView2.ColumnCount = 0
            DataGridView3.ColumnCount = 0
            DataGridView1.ColumnCount = 0
            '////////////////////////////////////////////////////////////////////
            Me.DataGridView2.ColumnCount = 1
            Me.DataGridView2.Columns(0).Name = "Operadores"
            Me.DataGridView3.ColumnCount = 1
            Me.DataGridView3.Columns(0).Name = "Valores"

            Dim i1 As String = "0"
            For Each row1 As DataGridViewRow In UsuariosDataGridView.Rows
                i1 = row1.Index

                ' Same per-user total, over the narrowed users table.
                If Not UsuariosDataGridView.Rows(i1).Cells(1).Value = "" Then
                    Dim cbx As String = UsuariosDataGridView.Rows(i1).Cells(1).Value
                    DataGridView2.Rows.Add(New Object() {cbx})
                    Dim valorTotal As Decimal = "0"
                    '==============================================================================================================================

                    For Each row2 As DataGridViewRow In Tvendas2DataGridView.Rows
                        If row2.Cells("DataGridViewTextBoxColumn37").Value = UsuariosDataGridView.Rows(i1).Cells(1).Value Then
                            valorTotal += row2.Cells("DataGridViewTextBoxColumn32").Value
                        End If

                    Next

                    '===========================================================================================================================
                    Dim cbx1 As String = valorTotal.ToString("C")
                    DataGridView3.Rows.Add(New Object() {cbx1})

                    cbx = "0"
                End If
            Next

            '/////////////////////////////////////////////////////////////////
            'end

            Me.DataGridView1.ColumnCount = 2
            Me.DataGridView1.Columns(0).Name = "Operadores"
            Me.DataGridView1.Columns(1).Name = "Histórico de Vendas"
            Me.DataGridView1.Columns(0).Width = 150
            Me.DataGridView1.Columns(1).Width = 150
            '/////////////////////////////////////////////////////////////////
            'end


            Dim i As String = "0"
            For Each row As DataGridViewRow In DataGridView2.Rows


                If Not row.Cells(0).Value = "" Then
                    ' Same copy and striping as above, pairing rows by i.
                    Dim cbx As Double = DataGridView3.Rows(i).Cells(0).Value
                    Dim linha As String() = {DataGridView2.Rows(i).Cells(0).Value, cbx.ToString("C")}
                    Me.DataGridView1.Rows.Add(linha)

                    Dim num As Double
                    num = DataGridView1.Rows.Count


                    If num Mod 2 = 0 Then
                        DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.CornflowerBlue
                        DataGridView1.Rows(i).Cells(1).Style.BackColor = Color.CornflowerBlue
                        DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.Black
                        DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Black
                        'seleção
                        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSkyBlue
                        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
                        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                        DataGridView1.AllowUserToResizeColumns = False
                        DataGridView1.CurrentRow.Selected = False

                    Else
                        DataGridView1.Rows(i).Cells(0).Style.BackColor = Color.Navy
                        DataGridView1.Rows(i).Cells(1).Style.BackColor = Color.Navy
                        DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.White
                        DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.White
                        'seleção
                        DataGridView1.DefaultCellStyle.SelectionBackColor = Color.LightSkyBlue
                        DataGridView1.DefaultCellStyle.SelectionForeColor = Color.Black
                        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                        DataGridView1.AllowUserToResizeColumns = False
                        DataGridView1.CurrentRow.Selected = False

                    End If

                    i += 1
                End If

            Next
            ' recarrega runs FillByOPerador again and rebinds the combo to the narrowed list of
            ' names.
            recarrega()

        End If

    End Sub
End Class
