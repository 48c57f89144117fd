
''' <summary>
''' Checks the Cuotas screen and the screens opened next to it by driving them as a user would. Each
''' test opens forms through Principal's menu, types codes and keys or clicks grid rows through the
''' Pantalla helpers, then asserts on text boxes, labels and grid columns. Plan seeds customer 0007
''' with three instalments of 1000, some of them optionally paid, so the expected totals follow from
''' it: 3 × 1000 = 3000 financed, the paid sum in Label8 and the rest in Label12.
''' </summary>
Public Class CuotasTests
    Inherits Pantalla

    <Fact>
    Public Sub Principal_abre_cada_pantalla_en_su_ventana()
        Clientes()
        Dim p = Principal()
        p.PresupuestosToolStripMenuItem.PerformClick()
        p.RemitosToolStripMenuItem.PerformClick()
        Application.DoEvents()
        ' The menu clicks create the forms as My.Forms default instances, so reading those same
        ' properties returns the windows that were opened.
        Dim presupuestos As Presupuestos = Global.factura.My.MyProject.Forms.Presupuestos
        Dim remitos As Remitos = Global.factura.My.MyProject.Forms.Remitos
        For Each f As Form In {presupuestos, remitos}
            Assert.Same(p, f.MdiParent)
            Assert.Equal(Date.Now.ToString("dd/MM/yyyy"), f.Controls("TextBox1").Text)
            Assert.Equal(3, CType(f.Controls("DataGridView3"), DataGridView).Rows.Count)
        Next
        ' Remitos was opened last, so its code box is expected to hold the focus.
        Assert.Same(remitos.TextBox10, remitos.ActiveControl)
        For Each f As Form In {presupuestos, remitos}
            Dim abajo As New KeyEventArgs(Keys.Down)
            ' OnKeyUp is protected, so Evento calls it by reflection; both forms must mark the
            ' Down key as handled.
            Evento(f, "OnKeyUp", abajo)
            Assert.True(abajo.Handled)
        Next
    End Sub

    <Fact>
    Public Sub Cuotas_abre_centrada_con_la_fecha_las_cuotas_y_las_columnas()
        Dim c = AbrirCuotas()
        Assert.Same(Principal(), c.MdiParent)
        ' The form must be centred horizontally: for example, a parent 1000 wide and a child 600
        ' wide give X = (1000 - 600) / 2 = 200.
        Assert.Equal(CInt((Principal().Width - c.Width) / 2), c.Location.X)
        Assert.Equal(Date.Now.ToString("dd/MM/yyyy"), c.TextBox1.Text)
        ' ComboBox2 offers the instalment counts 1 to 12 as two-digit text.
        Assert.Equal(Enumerable.Range(1, 12).Select(Function(n) n.ToString("00")), c.ComboBox2.Items.Cast(Of String))
        Assert.False(c.DataGridView2.Columns("codclie").Visible)
        Assert.Equal("Remito", c.DataGridView2.Columns(4).HeaderText)
        Assert.False(c.DataGridView3.Columns("id").Visible)
        Assert.Equal("Total $", c.DataGridView3.Columns(12).HeaderText)
    End Sub

    <Fact>
    Public Sub El_codigo_y_Enter_muestran_el_cliente_sus_planes_y_totales()
        Plan({1000, 0})
        Dim c = CuotasDe("7")
        Assert.Equal("0007", c.TextBox10.Text)
        Assert.Equal("PEREZ JUAN", c.TextBox11.Text)
        Assert.Equal("1234", c.DataGridView2.Rows(0).Cells(3).Value)
        ' Rows.Count - 1 leaves out the grid's blank new row, so the three seeded instalments are
        ' counted.
        Assert.Equal(3, c.DataGridView3.Rows.Count - 1)
        ' One instalment is paid 1000 with no interest, so 3000 financed, 1000 paid and 2000 left,
        ' written with the es-AR decimal comma.
        Assert.Equal({"3000,00", "1000,00", "2000,00"}, {c.Label7.Text, c.Label8.Text, c.Label12.Text})
        Assert.False(c.DataGridView3.Columns("codcli").Visible)
        Assert.Equal("Cuota $", c.DataGridView3.Columns(6).HeaderText)
    End Sub

    <Fact>
    Public Sub Un_codigo_sin_cliente_no_cambia_nada()
        Plan()
        Dim c = CuotasDe("99")
        ' Code 99 matches no customer, so the name stays empty and the plans grid holds only its
        ' blank row.
        Assert.Equal("", c.TextBox11.Text)
        Assert.Equal(0, c.DataGridView2.Rows.Count - 1)
    End Sub

    <Fact>
    Public Sub Un_clic_en_el_plan_y_en_la_cuota_cargan_sus_importes()
        Plan({1000, 50})
        Dim c = CuotasDe("7")
        ClicFila(c.DataGridView2, 0)
        Assert.Equal("3000,00", c.Label7.Text)
        ClicFila(c.DataGridView3, 1)
        ' Row 1 is instalment 2, which is unpaid: its 1000 is loaded, the interest reads 0.00 and
        ' the total is 1000,00.
        Assert.Equal({"2", "1000,00", "0.00", "000001", "1000,00"}, {c.TextBox5.Text, c.TextBox6.Text, c.TextBox7.Text, c.txtid.Text, c.TextBox8.Text})
        ClicFila(c.DataGridView3, 0)
        ' Row 0 was paid 1000 with 50 interest, so the total is 1050,00.
        Assert.Equal({"50,00", "1050,00"}, {c.TextBox7.Text, c.TextBox8.Text})
        ' A click on the empty last row of the plans changes nothing, and one on the grids of a
        ' customer without plans does nothing either.
        ClicFila(c.DataGridView2, 1)
        Assert.Equal({"1", "50,00", "3000,00"}, {c.TextBox5.Text, c.TextBox7.Text, c.Label7.Text})
        ' Customer 0012 has no plan, so the clicks below must run on empty grids without throwing.
        c.TextBox10.Text = "12"
        Tecla(c.TextBox10, Keys.Enter)
        Evento(c.DataGridView2, "OnClick", EventArgs.Empty)
        Evento(c.DataGridView3, "OnClick", EventArgs.Empty)
        ClicFila(c.DataGridView3, 0)
    End Sub

    <Fact>
    Public Sub El_porcentaje_y_Enter_calculan_el_interes()
        Dim c = AbrirCuotas()
        c.TextBox6.Text = "1000,00"
        c.TextBox9.Text = "10"
        Tecla(c.TextBox9, Keys.Enter)
        ' 10 percent of 1000 gives 100 of interest and a total of 1100.
        Assert.Equal({"100,00", "1100,00"}, {c.TextBox7.Text, c.TextBox8.Text})
        Dim punto As New KeyPressEventArgs("."c)
        Evento(c.TextBox2, "OnKeyPress", punto)
        ' A period typed in TextBox2 must be turned into the comma decimal separator.
        Assert.Equal(","c, punto.KeyChar)
    End Sub

    <Fact>
    Public Sub Cerrar_cierra_Cuotas()
        Dim c = AbrirCuotas()
        c.btnCerrar.PerformClick()
        Assert.True(c.IsDisposed)
    End Sub

End Class
