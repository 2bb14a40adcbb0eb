''' <summary>
''' Declares an empty public class; creating one runs just the implicit constructor, nothing else.
''' </summary>
Public Class AdresaKlientTrv

End Class
