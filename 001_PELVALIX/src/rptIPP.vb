''' <summary>
''' Prints one detail per record and fills a subreport from a stored procedure keyed by that
''' record's ID. FetchData stores the ID in CurrentID, ReportStart gives the subreport the main data
''' source, and Detail_Format rewrites the subreport SQL, builds the name line and shows or hides
''' the HODNOCENI pairs.
''' </summary>
Public Class rptIPP

    ''' <summary>
    ''' Stays 0 until a row with an ID is fetched.
    ''' </summary>
    Private CurrentID As Long

    Sub New(nadpis As String)
        InitializeComponent()
        lblNadpis.Text = nadpis
        Me.muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptIPP_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        If Not eArgs.EOF Then
            Try
                ' Any read error is swallowed, keeping the previous ID.
                If Me.Fields("ID") Is Nothing = False Then
                    CurrentID = Me.Fields("ID").Value
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub rptIPP_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Sharing the data source lets Detail_Format cast it and change only its SQL.
        Dim s As New rptIppSub
        subUkony.Report = s
        subUkony.Report.DataSource = DataSource
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The ID is appended as text, e.g. 42 gives "spPS9TiskRevizeSub 42".
        CType(subUkony.Report.DataSource, GrapeCity.ActiveReports.Data.SqlDBDataSource).SQL = "spPS9TiskRevizeSub " & CurrentID

        Try
            If String.IsNullOrEmpty(Me.Fields("TITUL").Value.ToString) = True Then
                Me.txtPRAJM.Text = Me.Fields("PRAJM").Value.ToString
            Else
                Me.txtPRAJM.Text = $"{Me.Fields("TITUL").Value} {Me.Fields("PRAJM").Value}"
            End If

            ' Visibility is set both ways because controls keep the previous row's state.
            If TypeOf Me.Fields("HODNOCENI_KLIENT").Value Is DBNull Then
                Me.Sections("Detail").Controls("lblHodnoceniKlient").Visible = False
                Me.Sections("Detail").Controls("txtHodnoceniKlient").Visible = False
            Else
                Me.Sections("Detail").Controls("lblHodnoceniKlient").Visible = True
                Me.Sections("Detail").Controls("txtHodnoceniKlient").Visible = True
            End If

            If TypeOf Me.Fields("HODNOCENI_ORGANIZACE").Value Is DBNull Then
                Me.Sections("Detail").Controls("lblHodnoceniOrganizace").Visible = False
                Me.Sections("Detail").Controls("txtHodnoceniOrganizace").Visible = False
            Else
                Me.Sections("Detail").Controls("lblHodnoceniOrganizace").Visible = True
                Me.Sections("Detail").Controls("txtHodnoceniOrganizace").Visible = True
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
