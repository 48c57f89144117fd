
''' <summary>
''' Covers the lookup and list windows reached from Cuotas. The customer search is opened by
''' btnBuscarCli or by Escape in the code box, and it hands the chosen customer back to Cuotas. Also
''' covered are the paid-instalment lists with their receipt and the current-account list behind
''' Button5. Plan seeds remito 1234 with only instalment 1 paid, 1000 plus 100 interest, so it is
''' the only paid row the lists may show.
''' </summary>
Public Class ListasTests
    Inherits Pantalla

    <Fact>
    Public Sub Esc_y_Bus_buscan_el_cliente_por_nombre_y_lo_llevan_a_Cuotas()
        Plan({1000, 100})
        Dim c = AbrirCuotas()
        c.btnBuscarCli.PerformClick()
        Assert.True(Global.factura.My.MyProject.Forms.buscaCliente.Visible)
        ' The search is closed so that Escape can be shown to open it by itself.
        Global.factura.My.MyProject.Forms.buscaCliente.Close()
        Tecla(c.TextBox10, Keys.Escape)
        Dim busca As buscaCliente = Global.factura.My.MyProject.Forms.buscaCliente
        ' Escape must record Cuotas as the screen that asked for the search.
        Assert.Equal("Cuotas", dondeBuscaCliente)
        busca.TextBox1.Text = "GOM"
        Assert.Equal({"GOMEZ ANA"}, busca.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(f) f.Cells(0).Value))
        ' Enter on the search form takes the current row, fills Cuotas and closes the search.
        Tecla(busca, Keys.Enter)
        Assert.Equal({"0012", "GOMEZ ANA"}, {c.TextBox10.Text, c.TextBox11.Text})
        Assert.True(busca.IsDisposed)
        ' A double click on the row as the grid gets it: with the pointer over the row.
        c.btnBuscarCli.PerformClick()
        busca = Global.factura.My.MyProject.Forms.buscaCliente
        busca.TextBox1.Text = "PER"
        ' DoEvents lets the grid lay out its rows, so the cell rectangle below is not empty.
        Application.DoEvents()
        Dim celda = busca.DataGridView1.GetCellDisplayRectangle(0, 0, False)
        ' The pointer is placed 5 pixels inside the first cell, converted to screen coordinates
        ' for Cursor.Position.
        Cursor.Position = busca.DataGridView1.PointToScreen(New Drawing.Point(celda.X + 5, celda.Y + 5))
        Evento(busca.DataGridView1, "OnDoubleClick", EventArgs.Empty)
        ' Label7 reading 3000,00 shows that the chosen customer's plan was loaded as well.
        Assert.Equal({"0007", "PEREZ JUAN", "3000,00"}, {c.TextBox10.Text, c.TextBox11.Text, c.Label7.Text})
        Assert.True(busca.IsDisposed)
    End Sub

    <Fact>
    Public Sub Reimprimir_Cuota_lista_las_cuotas_pagas_y_muestra_su_recibo()
        Plan({1000, 100})
        Dim c = CuotasDe("7")
        c.Button2.PerformClick()
        Dim busca As buscaCuotasCliente = Global.factura.My.MyProject.Forms.buscaCuotasCliente
        Assert.Equal("0007", busca.TextBox1.Text)
        ' Cell 5 holds the instalment number, and only instalment 1 is paid.
        Assert.Equal({1L}, busca.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(f) f.Cells(5).Value))
        Tecla(busca.DataGridView1, Keys.Enter)
        Dim recibo As ReciboCuota = Global.factura.My.MyProject.Forms.ReciboCuota
        ' The receipt shows 1000 paid plus 100 interest, 1100 in total.
        Assert.Equal({"1000", "100", "1100"}, {"pagocuo", "impinteres", "imptotal"}.Select(Function(x) recibo.DataGridView1.Rows(0).Cells(x).Value.ToString()))
        ' Customer 0012 has no plan, so the filter returns no rows.
        Assert.Equal(0, busca.Filtrar("0012").Rows.Count)
    End Sub

    <Fact>
    Public Sub Ver_Cuotas_Pagas_lista_las_pagas_del_cliente_con_su_titulo()
        Plan({1000, 100})
        Dim c = CuotasDe("7")
        c.Button4.PerformClick()
        Dim pagas As CuotasPagas = Global.factura.My.MyProject.Forms.CuotasPagas
        Assert.Equal("0007 - PEREZ JUAN", pagas.Label1.Text)
        Assert.Equal({1L}, pagas.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(f) f.Cells(5).Value))
    End Sub

    <Fact>
    Public Sub La_impresora_guarda_el_cliente_y_lista_su_cuenta_corriente()
        Plan({1000, 100})
        Dim c = CuotasDe("7")
        c.Button5.PerformClick()
        ' Button5 stores the customer code in consultas before it opens the list.
        Assert.Equal("0007", Sql("Cuotas", "SELECT codigo FROM consultas").Rows(0)(0))
        Dim lista As formListaCtasCtesCliente = Global.factura.My.MyProject.Forms.formListaCtasCtesCliente
        ' There is one row per instalment: remito, number and amount paid, which is empty for
        ' unpaid instalments.
        Assert.Equal({"1234|1|1000", "1234|2|", "1234|3|"}, lista.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(f) f.Cells(3).Value & "|" & f.Cells(5).Value & "|" & f.Cells(8).Value.ToString()))
        lista.Close()
        c.TextBox10.Text = "12"
        Tecla(c.TextBox10, Keys.Enter)
        Assert.Equal({"GOMEZ ANA", "0,00"}, {c.TextBox11.Text, c.Label7.Text})
        c.Button5.PerformClick()
        ' For customer 0012 the list must come out empty.
        Assert.Equal(0, Global.factura.My.MyProject.Forms.formListaCtasCtesCliente.DataGridView1.Rows.Count)
    End Sub

End Class
