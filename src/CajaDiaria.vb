''' <summary>
''' The cash form of a Cuotas movement: who pays, the amount to collect and how it is paid.
''' CajaDiaria1 (collect), CajaDiaria1a (void), CajaDiaria2 (extra) and CajaDiaria3 (plan) take
''' this layout, and each records its movement through Cuotas when Aceptar is clicked.
''' </summary>
Public Class CajaDiaria

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        Aceptar()
        Me.Close()

    End Sub

    Protected Overridable Function Aceptar()

    End Function

    ''' <summary>
    ''' Reloads the instalments and totals of Cuotas' current plan row, as a click on it does.
    ''' </summary>
    Protected Function RecargarCuotas()

        Cuotas.DataGridView2_Click(Cuotas.DataGridView2, EventArgs.Empty)

    End Function

End Class
