
''' <summary>
''' Checks paying, extra payments and cancelling of instalments from Cuotas. Each action button
''' opens a CajaDiaria form, whose btnAceptar updates cuotas2, adds a row to the cash table varios,
''' writes a print row to Cuotas1 and fills ReciboCuota. Fila reads the one row a query must return.
''' Bad input must show the error messages and leave the tables untouched, and Cuotas' labels must
''' follow the new totals.
''' </summary>
Public Class PagosTests
    Inherits Pantalla

    Private Function Fila(base As String, consulta As String) As Object()
        ' Single throws unless exactly one row comes back, so duplicates also fail the test.
        Return Sql(base, consulta).Rows.Cast(Of DataRow).Single().ItemArray
    End Function

    <Fact>
    Public Sub Cobrar_Cuota_paga_la_cuota_con_su_interes_caja_y_recibo()
        Plan()
        Dim c = CuotasDe("7")
        ' With a plain Plan, row 0 is instalment 1 and unpaid.
        ClicFila(c.DataGridView3, 0)
        c.TextBox9.Text = "10"
        Tecla(c.TextBox9, Keys.Enter)
        c.Button1.PerformClick()
        Dim caja As CajaDiaria1 = Global.factura.My.MyProject.Forms.CajaDiaria1
        ' 10 percent on 1000 gives 1100 due, which is prefilled as cash.
        Assert.Equal({"PEREZ JUAN", "1", "1100,00", "1100,00"}, {caja.Label9.Text, caja.Label11.Text, caja.Label10.Text, caja.TextBox1.Text})
        caja.TextBox1.Text = "600"
        caja.TextBox2.Text = "500"
        caja.btnAceptar.PerformClick()

        Assert.Equal({1000.0, Date.Today, 100.0, 1100.0}, Fila("Cuotas", "SELECT pagocuo, pagofech, impint, imptot FROM cuotas2 WHERE nrocuo = 1"))
        ' The cash row takes the receipt number shown in txtid and splits the 1100 into 600 cash
        ' and 500 by transfer.
        Assert.Equal({"Cuota", c.txtid.Text, 1100.0, 600.0, 500.0}, Fila("CajaDiaria", "SELECT tipocomp, nrocomp, total, contado, transferencia FROM varios"))
        Dim recibo As ReciboCuota = Global.factura.My.MyProject.Forms.ReciboCuota
        Assert.Equal({c.txtid.Text, "1", "1100"}, {"id_l", "nrocuota", "imptotal"}.Select(Function(x) recibo.DataGridView1.Rows(0).Cells(x).Value.ToString()))
        ' Column 8 of the grid shows the 1000 paid.
        Assert.Equal(1000.0, c.DataGridView3.Rows(0).Cells(8).Value)
        ' The totals count the 1000 paid but not its interest.
        Assert.Equal({"3000,00", "1000,00", "2000,00"}, {c.Label7.Text, c.Label8.Text, c.Label12.Text})
    End Sub

    <Fact>
    Public Sub Cuota_Extra_agrega_un_pago_sin_cambiar_lo_financiado()
        Plan()
        Dim c = CuotasDe("7")
        ClicFila(c.DataGridView3, 1)
        c.Button3.PerformClick()
        Dim caja As CajaDiaria2 = Global.factura.My.MyProject.Forms.CajaDiaria2
        Assert.Equal("1000,00", caja.TextBox1.Text)
        caja.btnAceptar.PerformClick()

        ' The extra payment is a new row carrying instalment number 2 with an amount of 0, so the
        ' financed 3000 does not change.
        Assert.Equal({2L, 0.0, 1000.0}, Fila("Cuotas", "SELECT nrocuo, impcuo, pagocuo FROM cuotas2 WHERE impcuo = 0"))
        Assert.Equal({"Cuota", 1000.0, 1000.0}, Fila("CajaDiaria", "SELECT tipocomp, total, contado FROM varios"))
        Assert.Equal(1, Global.factura.My.MyProject.Forms.ReciboCuota.DataGridView1.Rows.Count)
        Assert.Equal({"3000,00", "1000,00", "2000,00"}, {c.Label7.Text, c.Label8.Text, c.Label12.Text})
    End Sub

    <Fact>
    Public Sub Anular_Cuota_devuelve_la_cuota_a_impaga_con_importes_negativos()
        Plan({1000, 100})
        Dim c = CuotasDe("7")
        ClicFila(c.DataGridView3, 0)
        c.Button6.PerformClick()
        Dim caja As CajaDiaria1a = Global.factura.My.MyProject.Forms.CajaDiaria1a
        caja.TextBox1.Text = "600"
        caja.TextBox2.Text = "500"
        caja.btnAceptar.PerformClick()

        ' Cancelling sets the payment, interest and total of instalment 1 back to zero.
        Assert.Equal({0.0, 0.0, 0.0}, Fila("Cuotas", "SELECT pagocuo, impint, imptot FROM cuotas2 WHERE nrocuo = 1"))
        ' The cash row negates the split: 1100 as -600 cash and -500 by transfer.
        Assert.Equal({"Anular", -1100.0, -600.0, -500.0, 0.0}, Fila("CajaDiaria", "SELECT tipocomp, total, contado, transferencia, debito FROM varios"))
        Assert.Equal({-1000.0, -1100.0, -100.0, -1100.0}, Fila("Cuotas1", "SELECT impcuota, pagocuo, impinteres, imptotal FROM cuotas1"))
        ' The paid label drops to 0 and the balance goes back to 3000.
        Assert.Equal({"3000,00", "0,00", "3000,00"}, {c.Label7.Text, c.Label8.Text, c.Label12.Text})
    End Sub

    <Fact>
    Public Sub Un_pago_que_no_es_numero_termina_en_el_mensaje_de_la_caja()
        Plan()
        Dim c = CuotasDe("7")
        ClicFila(c.DataGridView3, 0)
        c.Button1.PerformClick()
        Dim caja As CajaDiaria1 = Global.factura.My.MyProject.Forms.CajaDiaria1
        ' A non-numeric transfer amount makes saving the cash entry fail.
        caja.TextBox2.Text = "abc"
        Assert.Contains("NO SE PUDO GUARDAR LA CAJA DIARIA", Mensajes(Sub() caja.btnAceptar.PerformClick()))
        Assert.Equal(0, Sql("CajaDiaria", "SELECT * FROM varios").Rows.Count)
    End Sub

    <Fact>
    Public Sub Tras_un_clic_en_la_fila_vacia_de_planes_Cobrar_Cuota_cobra_la_cuota_elegida()
        Plan()
        Dim c = CuotasDe("7")
        ClicFila(c.DataGridView3, 0)
        ' A click on the blank plan row must not replace the instalment chosen before it.
        ClicFila(c.DataGridView2, 1)
        c.Button1.PerformClick()
        Mensajes(Sub() Global.factura.My.MyProject.Forms.CajaDiaria1.btnAceptar.PerformClick())
        ' Instalment 1 is paid 1000 with no interest, so its total is 1000.
        Assert.Equal({1000.0, 1000.0}, Fila("Cuotas", "SELECT pagocuo, imptot FROM cuotas2 WHERE nrocuo = 1"))
    End Sub

    <Fact>
    Public Sub Cobrar_Extra_y_Anular_sin_elegir_la_cuota_avisan_y_despues_se_cobra()
        Plan()
        Dim c = CuotasDe("7")
        Dim f = Global.factura.My.MyProject.Forms
        c.Button1.PerformClick()
        ' Without a chosen row, paying fails at each of its three steps, and the messages appear
        ' in this order.
        Assert.Equal({"NO SE PUDO GENERAR EL PAGO DE LA CUOTA", "NO SE PUDO GUARDAR LA CAJA DIARIA", "NO SE PUDO GENERAR EL REGISTRO PARA LA IMPRESION"}, Mensajes(Sub() f.CajaDiaria1.btnAceptar.PerformClick()))
        c.Button3.PerformClick()
        Assert.Contains("NO SE PUDO GENERAR EL REGISTRO DE LA CUOTA EXTRA", Mensajes(Sub() f.CajaDiaria2.btnAceptar.PerformClick()))
        c.Button6.PerformClick()
        Assert.Contains("NO SE PUDO GENERAR EL REGISTRO PARA LA IMPRESION", Mensajes(Sub() f.CajaDiaria1a.btnAceptar.PerformClick()))
        ' The print table is left empty, so the next receipt is the first.
        ClicFila(c.DataGridView3, 0)
        Assert.Equal("000001", c.txtid.Text)
        c.Button1.PerformClick()
        Assert.Empty(Mensajes(Sub() f.CajaDiaria1.btnAceptar.PerformClick()))
        Assert.Equal({1000.0, 1000.0}, Fila("Cuotas", "SELECT pagocuo, imptot FROM cuotas2 WHERE nrocuo = 1"))
        ' The successful payment's print row is the only one in Cuotas1.
        Assert.Equal({"000001", 1000.0}, Fila("Cuotas1", "SELECT id_l, imptotal FROM cuotas1"))
    End Sub

End Class
