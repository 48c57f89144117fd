Imports System.Data.OleDb
''' <summary>
''' Customer search: the customers whose name holds what is typed. The one chosen goes back to the
''' form named in dondeBuscaCliente.
''' </summary>
Public Class buscaCliente

    Dim conexcli As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Clientes.mdb")

    Private Sub buscaCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DataGridView1.DataSource = CargoClientes("")
        TextBox1.Select()

    End Sub

    Function CargoClientes(busqueda As String) As DataTable
        conexcli.Open()
        Dim TablaRes As New DataTable
        Dim DB As New OleDbDataAdapter("SELECT * FROM clientes WHERE nom_client LIKE @busqueda", conexcli)
        DB.SelectCommand.Parameters.AddWithValue("@busqueda", "%" + busqueda + "%")
        DB.Fill(TablaRes)
        conexcli.Close()
        Return TablaRes
    End Function

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        DataGridView1.DataSource = CargoClientes(TextBox1.Text)

    End Sub

    Private Sub buscaCliente_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ElegirCliente()
        End If

    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick

        ElegirCliente()

    End Sub

    ''' <summary>
    ''' Puts the current row's code (column 11) where dondeBuscaCliente says and finds the customer
    ''' there as Enter in its code box does.
    ''' </summary>
    Function ElegirCliente()

        If DataGridView1.CurrentRow Is Nothing Then Exit Function
        Select Case dondeBuscaCliente
            Case "Cuotas"
                Cuotas.TextBox10.Text = DataGridView1.CurrentRow.Cells(11).Value
                Cuotas.TextBox10_KeyDown(Cuotas.TextBox10, New KeyEventArgs(Keys.Enter))
        End Select
        Me.Close()

    End Function

End Class
