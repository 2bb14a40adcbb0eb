''' <summary>
''' Declares the class without adding any members, fields or methods here.
''' </summary>
Public Class frmTest
End Class
