' Class whose constructor does nothing but call InitializeComponent on creation.
Imports GrapeCity.ActiveReports

Public Class rptMsgInvolve

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
