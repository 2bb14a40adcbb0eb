''' <summary>
''' Prints one client's care over a period: ReportStart fills the heading with the period, name,
''' address and birth date, and detail rows alternate grey and white, restarting white at each
''' group.
''' </summary>
Class rptSoupisPeceObdobi2
    Inherits clsWelberioSeasonReport
    Implements ICloneable

    Private _klient As KLIENT

    Sub New(klientData As KLIENT)

        ' Timto volanim je navrhar zprovozni
        InitializeComponent()
        Me._klient = klientData

    End Sub

#Region "udalosti"
    ''' <summary>
    ''' Shared by the format handlers; False makes the next detail row white.
    ''' </summary>
    Private sudaLicha As Boolean
    Private Sub rptSoupisPeceObdobi2_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
        ' A missing birth date leaves Nothing, the default Date, in the heading.
        Dim datumNaroz As Date = Nothing
        If _klient.NAROZENDNE IsNot Nothing Then datumNaroz = _klient.NAROZENDNE

        Me.lblNadpis.Text = String.Format("Péče za {0:MMMM yyyy} - {1:MMMM yyyy} - {2}, {3} {4}, narozen(a) {5:d}", DatumOd, DatumDo, _klient.PRAJM, _klient.ULICE, _klient.MESTO, datumNaroz)
    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub grpKlient_Format(sender As Object, e As EventArgs) Handles grpKlient.Format
        ' Each group restarts the striping with a white row.
        sudaLicha = False
    End Sub

    Private Sub grpZakladni_Format(sender As Object, e As EventArgs) Handles grpZakladni.Format
        sudaLicha = False
    End Sub
#End Region

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Only the client carries over; the striping state is set again in ReportStart.
        Return New rptSoupisPeceObdobi2(_klient)
    End Function

End Class
