''' <summary>
''' For each detail row of the report section, builds the first day of the row's year and month,
''' shows it, and marks the start of a new month with thick top borders.
''' </summary>
Public Class rptMegaPeceMesicSub

    ''' <summary>
    ''' Month of the previously formatted row; it starts at the default DateTime value, so the first
    ''' row of a later year counts as a new month.
    ''' </summary>
    Dim aktMesic As DateTime

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        If Not Fields("ROK") Is Nothing And Not Fields("MESIC") Is Nothing Then
            ' Day is fixed to 1 so rows from the same month compare equal; a MESIC of 13 makes the
            ' constructor throw.
            Dim nowDate As New DateTime(CInt(Fields("ROK").Value), CInt(Fields("MESIC").Value), 1)
            txtMesic.Value = nowDate
            ' Grouping only works if rows arrive sorted by month.
            If nowDate <> aktMesic Then
                aktMesic = nowDate
                txtMesic.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
                txtUkon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
                txtPocet.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
            Else
                ' A missing top border makes the month cell look merged across its group.
                txtMesic.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                txtUkon.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
                txtPocet.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
            End If
        End If
    End Sub

End Class
