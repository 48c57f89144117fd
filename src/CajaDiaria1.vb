''' <summary>
''' Cobrar Cuota: pays the instalment that is Cuotas' current row and writes its cash entry and receipt.
''' </summary>
Public Class CajaDiaria1
    Inherits CajaDiaria

    Protected Overrides Function Aceptar()

        Cuotas.CobrarCuotas2()
        Cuotas.GuardarCajaDiaria1()
        Cuotas.EliminarCuotaImpre()
        Cuotas.AgregarCuotaImpreCD1()
        Cuotas.GuardarNumeroCuota()
        ReciboCuota.Mostrar()
        RecargarCuotas()

    End Function

End Class
