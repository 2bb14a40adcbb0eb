Imports GrapeCity.ActiveReports


''' <summary>
''' Summary description for rptAlonz.
''' </summary>
Partial Public Class rptAlonz
    Inherits clsWelberioReport
#Region "ActiveReports Designer generated code"

    Protected Overrides Sub Dispose(disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
#End Region
End Class
