' For detail rows whose JEDNOTKA contains "hod", shows POCET in txtPocet as a time when the loaded
' configuration enables it; formatting errors are swallowed.
Partial Public Class rptFakturaDetail2

    Private myConfig As clsKonfigurace
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        Try
            ' A null or non-convertible field throws here or below, and the text stays
            ' unformatted.
            If Me.Fields("JEDNOTKA").Value.contains("hod") Then
                If myConfig.NovyFormatHodinFaktura Then txtPocet.Text = FormatujHodinyJakoCas(CDec(Me.Fields("POCET").Value))
            End If

        Catch ex As Exception

        End Try
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent() 'This call is necessary
        myConfig = LoadDBConfig(GetContext(False))
        muzuBarvitRadkyZprincipu = False
    End Sub

End Class
