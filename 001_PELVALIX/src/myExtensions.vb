''' <summary>
''' Extension helpers: ToDecimal and ToDate return the wrapped nullable value and throw
''' InvalidOperationException when it holds none, AppPath returns the application's directory, and
''' Contains does a substring test using the caller's StringComparison.
''' </summary>
Module myExtensions
    <System.Runtime.CompilerServices.Extension> _
    Public Function ToDecimal(ByVal o As Decimal?) As Decimal
        Dim d As Decimal
        Decimal.TryParse(CStr(o.Value), d)
        Return o.Value
    End Function

    <System.Runtime.CompilerServices.Extension> _
    Public Function ToDate(ByVal o As Date?) As Date
        Dim d As Date
        Date.TryParse(CStr(o.Value), d)
        Return o.Value
    End Function

    <System.Runtime.CompilerServices.Extension> _
    Public Function AppPath(ByVal app As Microsoft.VisualBasic.ApplicationServices.ApplicationBase) As String
        Return app.Info.DirectoryPath
    End Function

    ''' <summary>
    ''' A Nothing original gives False, an empty value gives True because IndexOf then returns 0,
    ''' and a Nothing value makes IndexOf throw ArgumentNullException.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension> _
    Public Function Contains(ByVal original As String, ByVal value As String, ByVal comparisionType As StringComparison) As Boolean
        If original Is Nothing Then Return False
        Return original.IndexOf(value, comparisionType) >= 0
    End Function
End Module
