' Report detail rows whose unit contains "hod" get their quantity shown as time when the loaded
' configuration enables it.
Imports GrapeCity.ActiveReports

Public Class rptFakturaDetail_Zvlast
    Dim myConfig As clsKonfigurace

    Public Sub New()
        InitializeComponent()
        myConfig = LoadDBConfig(GetContext(False))
        muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Try
            If Me.Fields("JEDNOTKA").Value.contains("hod") Then
                ' Otherwise txtPocet keeps its bound value; any error here is caught and ignored.
                If myConfig.NovyFormatHodinFaktura Then txtPocet.Text = FormatujHodinyJakoCas(CDec(Me.Fields("POCET").Value))
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
