''' <summary>
''' Anular Cuota: voids the payment of Cuotas' current instalment with negated cash entry and receipt.
''' </summary>
Public Class CajaDiaria1a
    Inherits CajaDiaria

    Protected Overrides Function Aceptar()

        Cuotas.CobrarCuotas2Anular()
        Cuotas.GuardarCajaDiaria1Anular()
        Cuotas.EliminarCuotaImpre()
        Cuotas.AgregarCuotaImpreCD1Anular()
        Cuotas.GuardarNumeroCuota()
        ReciboCuota.Mostrar()
        RecargarCuotas()

    End Function

End Class
