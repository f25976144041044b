''' <summary>
''' Fills the dataset's tcontas table when the form loads, then renders the report from it.
''' </summary>
Public Class relatorioaReceber

    Private Sub relatorioaReceber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.tcontasTableAdapter.Fill(Me.sistemaDataSet.tcontas)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
