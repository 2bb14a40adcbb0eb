Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptNoviUkonceni
    Inherits clsWelberioReport

    Public Sub New(ByVal nadpis As String, ByVal filtr As String, ByVal donator As String, Optional ByVal okrsek As String = "")
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        lblNadpis.Text = nadpis
        lblFiltr.Text = filtr
        If Not donator = "" Then
            lblFiltr.Text += ", " & donator
        End If
        ' Replaces the designer's column heading only when okrsek is given.
        If Not okrsek = "" Then
            lblOkrsek.Text = okrsek
        End If

    End Sub
    '*********** Pomucky **************
    Dim sudaLicha As Boolean
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub grpTyp_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpTyp.Format
        ' Reset per type group so each group's first row prints white, whatever the previous
        ' group's row count.
        sudaLicha = False
    End Sub
End Class
