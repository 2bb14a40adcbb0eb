''' <summary>
''' Titles the report with a short-date range and shades detail rows alternately; Clone returns a
''' new, unconfigured instance rather than a copy.
''' </summary>
Public Class rptKSSChybejici
    Implements ICloneable

    Dim sudaLicha As Boolean

    Private Sub rptKSSChybejici_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.lblNadpis.Text = String.Format("Seznam chybějících karet, {0:d} - {1:d}", DatumOd, DatumDo)
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' The flag starts False, so row one is white, row two Gainsboro, row three white again.
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptKSSChybejici
    End Function
End Class
