
''' <summary>
''' Drives Generar Cuotas. Generar seeds the customers and loads customer 0007. It then fills remito
''' 1234, a down payment, three instalments and the instalment amount, and clicks the button, which
''' opens CajaDiaria3 to split the payment. The plan is written only when btnAceptar is clicked
''' there; Sql then reads cuotas1, cuotas2 and the cash table varios. A bad amount or date must
''' write none of them and show messages, and the next try with corrected input must succeed.
''' </summary>
Public Class GenerarCuotasTests
    Inherits Pantalla

    ''' <summary>
    ''' Returns the cash form opened by the button; nothing has been written to the databases yet.
    ''' </summary>
    Private Function Generar(entrega As String, importe As String) As CajaDiaria3
        Clientes()
        Dim c = CuotasDe("7")
        c.TextBox2.Text = "1234"
        c.TextBox3.Text = entrega
        c.ComboBox2.Text = "03"
        c.TextBox4.Text = importe
        c.btnGenerarCuotas.PerformClick()
        Return Global.factura.My.MyProject.Forms.CajaDiaria3
    End Function

    <Fact>
    Public Sub Generar_Cuotas_escribe_el_plan_las_cuotas_la_entrega_y_su_recibo()
        Dim caja = Generar("500", "1000")
        ' The form shows the 500 down payment as the amount due and prefills it as cash in
        ' TextBox1.
        Assert.Equal({"PEREZ JUAN", "03", "500", "1000", "500"}, {caja.Label9.Text, caja.Label11.Text, caja.Label10.Text, caja.Label13.Text, caja.TextBox1.Text})
        ' The 500 is split into 300 cash and 200 by transfer, which the cash row must record.
        caja.TextBox1.Text = "300"
        caja.TextBox2.Text = "200"
        caja.btnAceptar.PerformClick()
        Assert.True(caja.IsDisposed)

        ' nrorem_l holds the remito padded to eight digits.
        Assert.Equal({"0007", "1234", "00001234", 500.0, "03", 1000.0}, Sql("Cuotas", "SELECT codclie, nrorem, nrorem_l, entrega, nrocuotas, impcuota FROM cuotas1").Rows.Cast(Of DataRow).Single().ItemArray)
        Dim cuotas = Sql("Cuotas", "SELECT nrocuo, impcuo, fechcuo, pagocuo, pagofech FROM cuotas2 ORDER BY nrocuo").Rows
        ' The down payment is stored as instalment 0, paid in full today.
        Assert.Equal({0L, 500.0, Date.Today, 500.0, Date.Today}, cuotas(0).ItemArray)
        For i = 1 To 3
            ' Instalment i falls due i months after today and stays unpaid, with null payment and
            ' date.
            Assert.Equal({CLng(i), 1000.0, Date.Today.AddMonths(i), DBNull.Value, DBNull.Value}, cuotas(i).ItemArray)
        Next
        Assert.Equal(4, cuotas.Count)
        Assert.Equal({"Entrega", "000001", 500.0, 300.0, 200.0}, Sql("CajaDiaria", "SELECT tipocomp, nrocomp, total, contado, transferencia FROM varios").Rows.Cast(Of DataRow).Single().ItemArray)

        Dim recibo As ReciboCuota = Global.factura.My.MyProject.Forms.ReciboCuota
        Assert.True(recibo.Visible)
        Assert.Equal({"000001", "0", "500"}, {"id_l", "nrocuota", "imptotal"}.Select(Function(x) recibo.DataGridView1.Rows(0).Cells(x).Value.ToString()))
        Dim c As Cuotas = Global.factura.My.MyProject.Forms.Cuotas
        ' The labels now include the down payment: 500 + 3 × 1000 = 3500 total, 500 paid and 3000
        ' left.
        Assert.Equal({"3500,00", "500,00", "3000,00"}, {c.Label7.Text, c.Label8.Text, c.Label12.Text})
    End Sub

    <Fact>
    Public Sub Sin_entrega_solo_se_escriben_el_plan_y_sus_cuotas()
        ' With a zero down payment, no cash entry and no print row are made.
        Generar("0", "1000").btnAceptar.PerformClick()
        Assert.Equal(1, Sql("Cuotas", "SELECT * FROM cuotas1").Rows.Count)
        Assert.Equal({1L, 2L, 3L}, Sql("Cuotas", "SELECT nrocuo FROM cuotas2").Rows.Cast(Of DataRow).Select(Function(f) f(0)))
        Assert.Equal(0, Sql("CajaDiaria", "SELECT * FROM varios").Rows.Count)
        ' The print table in Cuotas1 stays empty: MAX over no rows is null, and its empty text
        ' pads to six zeros.
        Assert.Equal("000000", Sql("Cuotas1", "SELECT MAX(ID)FROM cuotas1").Rows(0)(0).ToString().PadLeft(6, "0"c))
    End Sub

    <Fact>
    Public Sub Un_importe_que_no_es_numero_termina_en_el_mensaje_y_no_escribe_el_plan()
        Dim caja = Generar("500", "abc")
        Dim textos = Mensajes(Sub() caja.btnAceptar.PerformClick())
        Assert.Equal("NO SE PUDO GENERAR LOS REGISTROS DE LAS CUOTAS", textos.First())
        ' The row count across all three tables must be zero, so a failure leaves no partial plan.
        Assert.Equal(0, Sql("Cuotas", "SELECT * FROM cuotas1").Rows.Count + Sql("Cuotas", "SELECT * FROM cuotas2").Rows.Count + Sql("CajaDiaria", "SELECT * FROM varios").Rows.Count)
        ' The amount corrected, the next Generar Cuotas writes the plan.
        Dim c As Cuotas = Global.factura.My.MyProject.Forms.Cuotas
        c.TextBox4.Text = "800"
        c.btnGenerarCuotas.PerformClick()
        ' Mensajes returns an empty list when no message box appears.
        Assert.Empty(Mensajes(Sub() Global.factura.My.MyProject.Forms.CajaDiaria3.btnAceptar.PerformClick()))
        Assert.Equal({"1234", 800.0}, Sql("Cuotas", "SELECT nrorem, impcuota FROM cuotas1").Rows.Cast(Of DataRow).Single().ItemArray)
        ' Instalments 1 to 3 are written with the corrected amount of 800.
        Assert.Equal({1L, 2L, 3L}, Sql("Cuotas", "SELECT nrocuo FROM cuotas2 WHERE impcuo = 800").Rows.Cast(Of DataRow).Select(Function(f) f(0)))
    End Sub

    <Fact>
    Public Sub Una_fecha_que_no_es_fecha_termina_en_mensajes_y_la_siguiente_vez_se_genera()
        Dim caja = Generar("0", "1000")
        Dim c As Cuotas = Global.factura.My.MyProject.Forms.Cuotas
        ' A day that doesn't exist in TextBox1 makes the instalment dates fail to convert.
        c.TextBox1.Text = "31/02/2026"
        Assert.Contains("NO SE PUDO GENERAR LOS REGISTROS DE LAS CUOTAS", Mensajes(Sub() caja.btnAceptar.PerformClick()))
        ' Again with a down payment, whose cash entry and receipt fail too.
        c.TextBox3.Text = "500"
        c.btnGenerarCuotas.PerformClick()
        Assert.Contains("NO SE PUDO GENERAR EL REGISTRO PARA LA IMPRESION", Mensajes(Sub() Global.factura.My.MyProject.Forms.CajaDiaria3.btnAceptar.PerformClick()))
        ' Neither failed attempt may leave rows behind.
        Assert.Equal(0, Sql("Cuotas", "SELECT * FROM cuotas1").Rows.Count + Sql("Cuotas", "SELECT * FROM cuotas2").Rows.Count + Sql("CajaDiaria", "SELECT * FROM varios").Rows.Count)
        c.TextBox1.Text = Date.Today.ToString("dd/MM/yyyy")
        c.btnGenerarCuotas.PerformClick()
        Assert.Empty(Mensajes(Sub() Global.factura.My.MyProject.Forms.CajaDiaria3.btnAceptar.PerformClick()))
        Assert.Equal(4, Sql("Cuotas", "SELECT * FROM cuotas2").Rows.Count)
        ' Only the successful attempt writes a cash entry, numbered 000001.
        Assert.Equal({"Entrega", "000001"}, Sql("CajaDiaria", "SELECT tipocomp, nrocomp FROM varios").Rows.Cast(Of DataRow).Single().ItemArray)
    End Sub

End Class
