' Fills the report header from the bound result list: the record count, plus the date, points and
' rating of the record with the latest DATUM.
Partial Public Class rptMegaIADLSub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ReportHeader_Format(sender As Object, e As EventArgs) Handles ReportHeader.Format
        Dim zaznamy As List(Of SpPrintMegaSestavaKlientIADLResult) = DataSource

        txtPocet.Value = zaznamy.Count

        ' An empty list yields Nothing here, so the date text stays unset.
        Dim DatumPosledni = (From t In zaznamy Order By t.DATUM Descending).Select(Function(t) t.DATUM).FirstOrDefault
        If DatumPosledni IsNot Nothing Then
            ' Appends the number of days from that date to today.
            txtPosledniTest.Text = String.Format("{0:d}, tj. před {1} dny", DatumPosledni, DateDiff(DateInterval.Day, DatumPosledni.Value, Today))
        End If

        Dim BodyPosledni = (From t In zaznamy Order By t.DATUM Descending).Select(Function(t) t.CELK_BODY).FirstOrDefault
        If BodyPosledni IsNot Nothing Then
            txtBody.Value = BodyPosledni.Value
        End If

        Dim HodnoceniPosledni = (From t In zaznamy Order By t.DATUM Descending).Select(Function(t) t.HODNOCENI).FirstOrDefault
        ' Assigned without a Nothing check, unlike the two fields above.
        txtHodnoceni.Text = HodnoceniPosledni
    End Sub
End Class
