''' <summary>
''' Declares a public class with no members or behavior in its body.
''' </summary>
Public Class rptZamestnanciSubVzdelavani

End Class
