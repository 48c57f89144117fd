''' <summary>
''' A "wait" notice shown while a list loads.
''' </summary>
Public Class esperePlis

End Class
