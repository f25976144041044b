''' <summary>
''' Loads the tcontas1 rows into the dataset, then draws the report.
''' </summary>
Public Class relatorioDetalhado
    Private Sub relatorioDetalhado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.tcontas1TableAdapter.Fill(Me.sistemaDataSet.tcontas1)

        ' Runs after Fill so the report shows the loaded rows.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
