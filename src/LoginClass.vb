''' <summary>
''' The signed-in user's session. The forms only hold a field of this type; no member of it is used.
''' </summary>
Public Class LoginClass

End Class
