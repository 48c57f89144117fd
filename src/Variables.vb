''' <summary>
''' Values shared between forms.
''' </summary>
Module Variables

    ''' <summary>
    ''' The form that opened buscaCliente, which gets the chosen customer back (e.g. "Cuotas").
    ''' </summary>
    Public dondeBuscaCliente As String

End Module
