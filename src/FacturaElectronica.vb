Imports System.Data.OleDb
''' <summary>
''' The electronic invoice being prepared: its lines, their totals and the customer's data.
''' </summary>
Public Class FacturaElectronica

    ''' <summary>
    ''' Lists every customer of Clientes.mdb in DataGridView3; the connection is open only around
    ''' the Fill.
    ''' </summary>
    Dim conexcli As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\TM.NET\Bases\Clientes.mdb")

    Private Sub FacturaElectronica_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        conexcli.Open()
        Dim TablaRes As New DataTable
        Dim DB As New OleDbDataAdapter("SELECT * FROM clientes", conexcli)
        DB.Fill(TablaRes)
        conexcli.Close()
        DataGridView3.DataSource = TablaRes

    End Sub

    ''' <summary>
    ''' The line's total: quantity (TextBox3) by price (TextBox4), in TextBox5.
    ''' </summary>
    Function MultiplicarArt()

        ' The text boxes convert by the current culture, so with a comma decimal separator 3 by
        ' "12,50" gives "37,50"; empty or non-numeric text throws.
        Dim cantidad As Double = TextBox3.Text
        Dim precio As Double = TextBox4.Text
        TextBox5.Text = Format(cantidad * precio, "0.00")

    End Function

    Function AgregarArt()

        ' SumarGrilla and SumarIva rely on this cell order: the rate from TextBox9 lands in column
        ' 4 and the line total from TextBox5 in column 5.
        DataGridView1.Rows.Add(TextBox2.Text, TextBox7.Text, TextBox3.Text, Format(CDbl(TextBox4.Text), "0.00"), TextBox9.Text, TextBox5.Text)

    End Function

    Function BlanquearArt()

        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox7.Text = ""
        TextBox9.Text = ""

    End Function

    Function SumarGrilla()

        Dim total As Double
        For r = 0 To DataGridView1.Rows.Count - 1
            ' Each cell's value is converted to Double; a cell holding Nothing adds 0.
            total = total + DataGridView1.Rows(r).Cells(5).Value
        Next
        TextBox18.Text = Format(total, "0.00")

    End Function

    ''' <summary>
    ''' The VAT each line's total holds at its rate: 1210 at 21 holds 210.
    ''' </summary>
    Function SumarIva()

        Dim iva As Double
        For r = 0 To DataGridView1.Rows.Count - 1
            Dim total As Double = DataGridView1.Rows(r).Cells(5).Value
            Dim tasa As Double = DataGridView1.Rows(r).Cells(4).Value
            ' Takes out the tax the total already includes: 100 at 10.5 leaves 100 / 1.105 = 90.50
            ' net, so 9.50 is added.
            iva = iva + total - total / (1 + tasa / 100)
        Next
        TextBox17.Text = Format(iva, "0.00")

    End Function

    Function SumarNeto()

        ' Reads the rounded text of TextBox18 and TextBox17, so SumarGrilla and SumarIva must run
        ' first; 1210 less 210 gives 1000.00.
        Dim total As Double = TextBox18.Text
        Dim iva As Double = TextBox17.Text
        TextBox16.Text = Format(total - iva, "0.00")

    End Function

    Function SumarRenglones()

        TextBox19.Text = DataGridView1.Rows.Count

    End Function

End Class
