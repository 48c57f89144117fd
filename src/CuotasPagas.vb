''' <summary>
''' Ver Cuotas Pagas: the paid instalments of the customer in Cuotas' Codigo. Cuotas titles it in Label1.
''' </summary>
Public Class CuotasPagas

    Private Sub CuotasPagas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DataGridView1.DataSource = buscaCuotasCliente.Filtrar(Cuotas.TextBox10.Text)

    End Sub

End Class
