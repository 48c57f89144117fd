Imports System.Data.OleDb
''' <summary>
''' Reimprimir Cuota: the customer's paid instalments; the one chosen is printed again as a receipt.
''' </summary>
Public Class buscaCuotasCliente

    ''' <summary>
    ''' Cuotas.mdb holds the instalments (cuotas2) that Filtrar reads; Cuotas1.mdb holds the print
    ''' table cuotas1 that ReciboCuota shows.
    ''' </summary>
    Dim conexcuo As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Cuotas.mdb;Jet OLEDB:Database Password=DB_PASSWORD")
    Dim conexcuo1 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Cuotas1.mdb;Jet OLEDB:Database Password=DB_PASSWORD")

    ''' <summary>
    ''' The cuotas2 rows of the customer with a payment.
    ''' </summary>
    Function Filtrar(codigo As String) As DataTable
        conexcuo.Open()
        Dim TablaRes As New DataTable
        ' A row whose pagocuo is 0 or null is left out, so only instalments with money paid are
        ' listed.
        Dim DB As New OleDbDataAdapter("SELECT * FROM cuotas2 WHERE codcli = @codcli AND pagocuo > 0", conexcuo)
        DB.SelectCommand.Parameters.AddWithValue("@codcli", codigo)
        DB.Fill(TablaRes)
        conexcuo.Close()
        Return TablaRes
    End Function

    Private Sub DataGridView1_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView1.DoubleClick

        ReimprimirCuota()

    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Marked handled so the grid takes no action of its own on Enter.
            e.Handled = True
            ReimprimirCuota()
        End If

    End Sub

    ''' <summary>
    ''' Writes the chosen instalment as the print table's receipt, under the next receipt number,
    ''' and shows it.
    ''' </summary>
    Function ReimprimirCuota()

        ' With no row chosen, nothing is written, numbered or shown.
        If DataGridView1.CurrentRow Is Nothing Then Exit Function
        Dim fila As DataGridViewRow = DataGridView1.CurrentRow
        ' These run before the insert, which takes id_l from Cuotas.txtid as these calls leave it.
        Cuotas.SacarUltimo()
        Cuotas.EliminarCuotaImpre()
        Try
            conexcuo1.Open()
            Dim consulta As String = "insert into cuotas1 (codclie,descli,fecha,nrorem,nrorem_l,nrocuota,impcuota,pagocuo,impinteres,imptotal,pagofech,id_l) values (@codclie,@descli,@fecha,@nrorem,@nrorem_l,@nrocuota,@impcuota,@pagocuo,@impinteres,@imptotal,@pagofech,@id_l)"
            Dim comando As New OleDbCommand(consulta, conexcuo1)
            ' Values bind by position, not by name, so they must be added in the order of the
            ' column list above; grid columns 7 and 10 are not copied, and pagofech comes from
            ' column 9.
            comando.Parameters.AddWithValue("@codclie", fila.Cells(0).Value)
            comando.Parameters.AddWithValue("@descli", fila.Cells(1).Value)
            comando.Parameters.AddWithValue("@fecha", fila.Cells(2).Value)
            comando.Parameters.AddWithValue("@nrorem", fila.Cells(3).Value)
            comando.Parameters.AddWithValue("@nrorem_l", fila.Cells(4).Value)
            comando.Parameters.AddWithValue("@nrocuota", fila.Cells(5).Value)
            comando.Parameters.AddWithValue("@impcuota", fila.Cells(6).Value)
            comando.Parameters.AddWithValue("@pagocuo", fila.Cells(8).Value)
            comando.Parameters.AddWithValue("@impinteres", fila.Cells(11).Value)
            comando.Parameters.AddWithValue("@imptotal", fila.Cells(12).Value)
            comando.Parameters.AddWithValue("@pagofech", fila.Cells(9).Value)
            ' ReciboCuota.Mostrar lists the cuotas1 rows whose id_l is found in consultas.nro1.
            comando.Parameters.AddWithValue("@id_l", Cuotas.txtid.Text)
            comando.ExecuteNonQuery()
            conexcuo1.Close()
        Catch ex As Exception
            conexcuo1.Close()
            MsgBox("NO SE PUDO GENERAR EL REGISTRO PARA LA IMPRESION", MsgBoxStyle.Critical, "ERROR")
        End Try
        Cuotas.GuardarNumeroCuota()
        ReciboCuota.Mostrar()

    End Function

End Class
