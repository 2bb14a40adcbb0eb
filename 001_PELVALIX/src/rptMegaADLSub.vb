''' <summary>
''' Fills the report header with summary figures from the bound list of ADL results: the number of
''' tests, and the date, score and rating from the row with the latest DATUM.
''' </summary>
Public Class rptMegaADLSub


#Region "Methods"
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format
        ' The cast assumes DataSource already holds this list type; any other value throws here.
        Dim data As List(Of PELVALIX.SpPrintMegaSestavaKlientADLResult) = CType(Me.DataSource, List(Of PELVALIX.SpPrintMegaSestavaKlientADLResult))

        ' Celkový počet testů
        Me.txtPocet.Value = data.Count

        ' Datum posledního testu 
        Dim dtPosleniTest As Date? = (From t In data
                                      Order By t.DATUM Descending
                                      Select t.DATUM).FirstOrDefault

        ' An empty list yields Nothing, so the text stays unchanged; a test dated three days
        ' before today prints the date followed by "tj. před 3 dny".
        If dtPosleniTest.HasValue Then
            Me.txtPosledniTest.Text = String.Format("{0:d}, tj. před {1} dny", dtPosleniTest, DateDiff(DateInterval.Day, dtPosleniTest.Value, Today))
        End If

        ' Skóre (body) z posledního testu (ADL) 
        Dim body As Integer? = (From t In data
                                Order By t.DATUM Descending
                                Select t.CELK_BODY).FirstOrDefault

        If body.HasValue Then
            Me.txtBody.Value = body.Value
        End If


        ' Hodnocení z posledního testu (ADL) 
        Dim hodnoceni As String = (From t In data
                                   Order By t.DATUM Descending
                                   Select h = t.HODNOCENI).FirstOrDefault
        ' With no rows the rating comes back as Nothing and is assigned as is.
        Me.txtHodnoceni.Text = hodnoceni
    End Sub
#End Region


End Class
