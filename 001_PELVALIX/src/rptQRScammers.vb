' Builds a report of QR records for a date range, showing the period in the header and each
' record's distance in readable units. The filter values from the constructor are stored in fields
' so the footer can reuse them. When the footer is formatted, it runs two stored-procedure queries
' and fills two subreports with the results.
Imports GrapeCity.ActiveReports

Public Class rptQRScammers
  Private myContext As DDataContext
  Private datumOd As Date
  Private datumDo As Date
  Private seznamPracovnici As String
  ''' <summary>
  ''' The constructor stores these filters for the footer queries.
  ''' </summary>
  Private seznamAll As Boolean

  Public Sub New(datumOd As Date, datumDo As Date, seznamPracovnici As String, seznamAll As Boolean)
    InitializeComponent()
    myContext = GetContext(True)
    Me.datumOd = datumOd
    Me.datumDo = datumDo
    Me.seznamPracovnici = seznamPracovnici
    Me.seznamAll = seznamAll
  End Sub


  Private Sub rptQRScammers_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
    Me.lblFiltr.Text = String.Format("Období: {0:d} - {1:d}", datumOd, datumDo)
  End Sub


  Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
    If Me.Fields("VZDALENOST") IsNot Nothing Then
      Dim poc = If(Me.Fields("VZDALENOST").Value, Nothing)
      ' A null distance skips formatting for that record.
      If poc IsNot Nothing Then
        Dim dpoc As Decimal = CDec(poc)
        ' For example, 850.6 gives "850 m", while 1234 gives 1234/1000 = 1.234, rounded to "1.2
        ' km".
        If dpoc < 1000 Then
          txtVzdalenost.Text = String.Format("{0} m", Math.Floor(dpoc))
        Else
          txtVzdalenost.Text = String.Format("{0} km", Math.Round(dpoc / 1000, 1))
        End If
      End If
    End If
  End Sub


  Private Sub ReportFooter_Format(sender As Object, e As EventArgs) Handles ReportFooter.Format
    Dim noGPS = myContext.SpQrVykazScammersNoGPS(datumOd, datumDo, seznamPracovnici, seznamAll).ToList
    ' With no rows, a green message subreport replaces the data subreport.
    If noGPS.Count = 0 Then
      rptNoGPS.Report = New rptMegaBlankSub("[Ve vybraném období mají všechny QR kódy pozici GPS.]", Drawing.Color.ForestGreen)
    Else
      rptNoGPS.Report = New rptQRScammersNoGPS
      rptNoGPS.Report.DataSource = noGPS
    End If

    ' This query takes only the dates, so the worker filter does not narrow the address list.
    Dim adresy = myContext.SpQrVykazScammersAdresy(datumOd, datumDo).ToList
    If adresy.Count = 0 Then
      rptAdresy.Report = New rptMegaBlankSub("[Ve vybraném období jsou adresy klientů v pořádku.]", Drawing.Color.ForestGreen)
    Else
      rptAdresy.Report = New rptQRScammersSubAdresy
      rptAdresy.Report.DataSource = adresy
    End If


  End Sub
End Class
