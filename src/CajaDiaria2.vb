''' <summary>
''' Cuota Extra: adds a paid instalment of no amount to Cuotas' current plan, with its cash entry and receipt.
''' </summary>
Public Class CajaDiaria2
    Inherits CajaDiaria

    Protected Overrides Function Aceptar()

        Cuotas.AgregarCuotas2Extra()
        Cuotas.GuardarCajaDiaria2()
        Cuotas.EliminarCuotaImpre()
        Cuotas.AgregarCuotaImpreCD2()
        Cuotas.GuardarNumeroCuota()
        ReciboCuota.Mostrar()
        RecargarCuotas()

    End Function

End Class
