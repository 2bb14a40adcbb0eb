' An ActiveReports report that stores the given date, titles itself with that date's month and
' year, and shades detail rows alternately using a flag reset at each group header.
Imports GrapeCity.ActiveReports

Public Class rptMesicniRozpisUkonu

    Dim datumOd As Date

    Dim sudaLicha As Boolean


    Public Sub New(datumOd As Date)
        Me.InitializeComponent()

        Me.datumOd = datumOd

        lblNadpis.Text = "Měsíční přehled úkonů pro " & datumOd.ToString("MMMM yyyy")


    End Sub

    'Zajišťuje střídání šedého a bílého pozadí řádků
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeaderUkon_Format(sender As Object, e As EventArgs) Handles GroupHeaderUkon.Format
        ' Because the flag starts false, each group's first detail row comes out white.
        sudaLicha = False
    End Sub
End Class
