Public Class rptChybejiciCisObeda
    Implements System.ICloneable

    'Informuje, zda je to suda ci licha radka
    Dim trasy As Boolean
    Dim sudaLicha As Boolean

    'Konstruktor
    Public Sub New(trasy As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.trasy = trasy
    End Sub

    Private Sub rptChybejiciCisObeda_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' Reset on every run so the first row is always white, even when the same instance is
        ' rendered again.
        sudaLicha = False 'nastavení jen proformu... POZOR!!!
        If trasy Then
            lblNadpis.Text = "Obědy bez přiřazené trasy"
        Else
            lblNadpis.Text = "Obědy bez přiřazeného typu (čísla)"
        End If

        Me.lblFiltr.Text = String.Format("Vybraní klienti za období od {0:d} do {1:d}", DatumOd, DatumDo)
    End Sub
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If

        ' Flip after each row, so shading alternates white, gray, white.
        sudaLicha = Not sudaLicha
    End Sub

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' The copy gets the same trasy flag, so its heading matches.
        Return New rptChybejiciCisObeda(trasy)
    End Function
End Class
