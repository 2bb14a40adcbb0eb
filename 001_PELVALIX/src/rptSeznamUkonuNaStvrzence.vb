''' <summary>
''' A report that, when a row's JEDNOTKA_NA_STVRZENCE contains "hod" and the configuration loaded in
''' the constructor enables NovyFormatHodinStvrzenka, shows POCETX through FormatujHodinyJakoCas in
''' txtPocetX. Any exception is swallowed, so that row keeps its unchanged text.
''' </summary>
Public Class rptSeznamUkonuNaStvrzence
    Inherits clsWelberioReport

    Private myConfig As clsKonfigurace

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Try
            ' The Nothing and DBNull checks come first so AndAlso stops before contains runs on a
            ' missing value.
            If Fields("JEDNOTKA_NA_STVRZENCE") IsNot Nothing AndAlso Not IsDBNull(Fields("JEDNOTKA_NA_STVRZENCE").Value) AndAlso Fields("JEDNOTKA_NA_STVRZENCE").Value.contains("hod") AndAlso myConfig.NovyFormatHodinStvrzenka Then
                txtPocetX.Text = FormatujHodinyJakoCas(CDec(Fields("POCETX").Value))
            End If
        Catch ex As Exception

        End Try

    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        muzuBarvitRadkyZprincipu = False
        ' Add any initialization after the InitializeComponent() call.
        myConfig = LoadDBConfig(GetContext(False))
    End Sub

End Class
