''' <summary>
''' Declares a public class with no members, so instances carry no data or behavior.
''' </summary>
Public Class AdresaCivilista

End Class
