''' <summary>
''' Declares a public class with no fields, properties or methods, only the implicit parameterless
''' constructor.
''' </summary>
Public Class AdresaKlient

End Class
