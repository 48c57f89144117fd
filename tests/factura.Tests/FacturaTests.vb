
''' <summary>
''' Follows a chosen instalment into FacturaElectronica. Row 2 is the third instalment of 1000, and
''' 21 percent brings it to 1210. Button7 must then fill the single invoice line, the net 1000, the
''' tax 210 and the total 1210, plus a final-consumer customer block with letter B.
''' </summary>
Public Class FacturaTests
    Inherits Pantalla

    <Fact>
    Public Sub Fact_prepara_la_factura_del_pago_con_el_cliente()
        Plan({1000, 100})
        Dim c = CuotasDe("7")
        ClicFila(c.DataGridView3, 2)
        c.TextBox9.Text = "21"
        Tecla(c.TextBox9, Keys.Enter)
        Assert.Equal("1210,00", c.TextBox8.Text)
        c.Button7.PerformClick()

        Dim f As FacturaElectronica = Global.factura.My.MyProject.Forms.FacturaElectronica
        ' The cells hold item code, a description naming the instalment and remito, quantity,
        ' price, rate and subtotal.
        Assert.Equal({"00001", "Pago Cuota N° 3 del Remito N° 1234", "1", "1210,00", "21", "1210,00"}, f.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell).Select(Function(x) x.Value.ToString()))
        Assert.Equal(1, f.DataGridView1.Rows.Count)
        Assert.Equal({"1000,00", "210,00", "1210,00", "1"}, {f.TextBox16.Text, f.TextBox17.Text, f.TextBox18.Text, f.TextBox19.Text})
        Assert.Equal("", f.TextBox2.Text)
        Assert.True(f.GroupBox2.Visible)
        Assert.Equal({"PEREZ JUAN", "0", "-", "B", "CONSUMIDOR FINAL"}, {f.TextBox11.Text, f.TextBox12.Text, f.TextBox13.Text, f.TextBox8.Text, f.ComboBox1.Text})
    End Sub

End Class
