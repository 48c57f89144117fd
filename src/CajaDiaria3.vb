''' <summary>
''' Generar Cuotas: writes the plan, one unpaid instalment a month from today for each of the count
''' in Label11 and, where there is one, the down payment paid today with its cash entry and receipt.
''' </summary>
Public Class CajaDiaria3
    Inherits CajaDiaria

    Protected Overrides Function Aceptar()

        Try
            Cuotas.AgregarCuotas1()
            For i As Integer = 1 To Label11.Text
                Cuotas.Numerocuota = i
                Cuotas.ImporteCuota = Label13.Text
                Cuotas.FechaCuota = Date.Today.AddMonths(i)
                Cuotas.AgregarCuotas2()
            Next
            If Label10.Text > 0 Then
                Cuotas.Numerocuota = 0
                Cuotas.ImporteCuota = Label10.Text
                Cuotas.FechaCuota = Date.Today
                Cuotas.AgregarCuotas2entrega()
                Cuotas.SacarUltimo()
                Cuotas.GuardarCajaDiariaEntrega()
                Cuotas.EliminarCuotaImpre()
                Cuotas.AgregarCuotaImpreEntrega()
                Cuotas.GuardarNumeroCuota()
                Cuotas.ImprimirEntrega = True
            End If
        Catch ex As Exception
            MsgBox("NO SE PUDO GENERAR LAS CUOTAS", MsgBoxStyle.Critical, "ERROR")
            Exit Function
        End Try

        If Cuotas.ImprimirEntrega Then
            ReciboCuota.Mostrar()
            Cuotas.ImprimirEntrega = False
        End If

        ' Shows the new plan: the customer's plans again, with the new one as the current row.
        Cuotas.DataGridView2.DataSource = Cuotas.CargoCuotasCliente(Cuotas.TextBox10.Text)
        For r = 0 To Cuotas.DataGridView2.Rows.Count - 1
            If Cuotas.DataGridView2.Rows(r).Cells(3).Value = Cuotas.TextBox2.Text Then
                Cuotas.DataGridView2.CurrentCell = Cuotas.DataGridView2.Item(4, r)
            End If
        Next
        RecargarCuotas()

    End Function

End Class
