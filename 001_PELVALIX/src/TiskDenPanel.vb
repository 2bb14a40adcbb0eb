''' <summary>
''' Declares an empty class with no fields, events or handlers.
''' </summary>
Public Class TiskDenPanel

End Class
