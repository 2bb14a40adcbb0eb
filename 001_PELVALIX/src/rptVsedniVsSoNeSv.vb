' Report that, when it starts, puts the DatumOd–DatumDo range into the filter label; cloning gives
' a newly constructed report.
Partial Public Class rptVsedniVsSoNeSv
    Implements ICloneable

    'Nazev: rptVsedniVsSoNeSv
    'Vstup: datum od, datum do

    Private Sub rptVsedniVsSoNeSv_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' Short date format follows the current culture.
        lblFiltr.Text = "Datum mezi " & DatumOd.ToShortDateString & " a " & DatumDo.ToShortDateString

    End Sub
    ''' <summary>
    ''' This builds a new instance and copies nothing from this one.
    ''' </summary>
    Public Shadows Function Clone() As Object Implements ICloneable.Clone
        Return New rptVsedniVsSoNeSv
    End Function
End Class
