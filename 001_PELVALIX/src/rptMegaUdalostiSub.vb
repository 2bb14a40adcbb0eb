' Counts the events linked to one client for the report header: all of them, those dated before
' now, and those dated now or later.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptMegaUdalostiSub


    Dim myContext As DDataContext
    Dim klientID As Integer

    Public Sub New(myContext As DDataContext, klientID As Integer)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.myContext = myContext
        Me.klientID = klientID
    End Sub

    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format

        ' An event is returned once for each matching involvement row of this client, so duplicate
        ' rows count it more than once.
        Dim udalosti = From i In myContext.MSG_UDALOSTs
                       Join u In myContext.MSG_INVOLVEs On i.ID Equals u.UDALOST
                       Where u.ENTITA_ID = klientID Where u.ENTITA = DD_ENTITY.KLIENT
                       Select i.DATUM_UDALOSTI


        ' Loading the dates once lets the three counts below run in memory on a single result.
        Dim udalostiList As List(Of Date) = udalosti.ToList()

        txtCelkem.Value = udalostiList.Count
        txtMinulost.Value = udalostiList.Where(Function(f) f < Now).Count
        txtBudoucnost.Value = udalostiList.Where(Function(f) f >= Now).Count


    End Sub
End Class
