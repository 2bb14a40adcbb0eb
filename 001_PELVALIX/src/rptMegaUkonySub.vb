''' <summary>
''' ActiveReports section report whose constructor runs the base SectionReport constructor, then
''' InitializeComponent.
''' </summary>
Public Class rptMegaUkonySub
    Inherits GrapeCity.ActiveReports.SectionReport
    Public Sub New()
        MyBase.New()
        '
        ' Požadováno pro podporu návrháře.
        '
        InitializeComponent()
    End Sub

End Class
