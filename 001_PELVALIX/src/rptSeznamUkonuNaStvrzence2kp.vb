''' <summary>
''' Report that loads configuration at construction and, per detail row, reformats POCETX through
''' FormatujHodinyJakoCas when the unit contains "hod" and the configuration flag allows it.
''' </summary>
Public Class rptSeznamUkonuNaStvrzence2kp
    Inherits clsWelberioReport

    Dim myConfig As clsKonfigurace

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            ' Null and DBNull checks come first so Contains runs only on a real value; other rows
            ' keep the bound text.
            If Fields("JEDNOTKA_NA_STVRZENCE") IsNot Nothing AndAlso Not IsDBNull(Fields("JEDNOTKA_NA_STVRZENCE").Value) AndAlso Fields("JEDNOTKA_NA_STVRZENCE").Value.contains("hod") AndAlso myConfig.NovyFormatHodinStvrzenka Then
                txtPOCETX.Text = FormatujHodinyJakoCas(CDec(Fields("POCETX").Value))
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        muzuBarvitRadkyZprincipu = False
        ' Loaded once here so Detail_Format can read the flag on every row.
        myConfig = LoadDBConfig(GetContext(False))
    End Sub
End Class
