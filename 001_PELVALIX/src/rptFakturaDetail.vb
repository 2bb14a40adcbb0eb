' Shows hour-based quantities on invoice detail rows as time, when the configuration loaded in the
' constructor enables it.
Option Explicit On
Public Class rptFakturaDetail

    'Globalni vars
    Dim myConfig As clsKonfigurace

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            ' Any exception here leaves txtPocet as it was.
            If (Me.Fields("JEDNOTKA").Value.contains("hod")) AndAlso myConfig.NovyFormatHodinFaktura Then
                txtPocet.Text = FormatujHodinyJakoCas(CDec(Me.Fields("POCET").Value))
            End If
        Catch ex As Exception
        End Try
    End Sub

    Sub New()

        InitializeComponent()
        ' Detail_Format reads this configuration on every row.
        myConfig = modul.LoadDBConfig(GetContext(False))
        muzuBarvitRadkyZprincipu = False

    End Sub

End Class
