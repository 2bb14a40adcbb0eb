''' <summary>
''' A report whose title comes from the constructor argument and sets the wording of the partner
''' label. Detail rows alternate white and Gainsboro backgrounds, and the alternation restarts at
''' report start and at each group header, so each group begins with a white row.
''' </summary>
Public Class rptVydejka

    Dim sudaLicha As Boolean

    Public Sub New(nadpis As String)

        ' Toto volání je vyžadováno Windows Form Designerem.
        InitializeComponent()

        ' Přidejte veškerý inicializační kód po volání InitializeComponent().
        lblNadpis.Text = nadpis

        ' Only an exact match on one of these two titles changes the label; any other title keeps
        ' the designer's text.
        Select Case lblNadpis.Text
            Case "Příjemka"
                lblDodavatel.Text = "Dodavatel:"
            Case "Výdejka"
                lblDodavatel.Name = "lblOdberatel"
                lblDodavatel.Text = "Odběratel:"
        End Select

    End Sub

    Private Sub rptVydejka_ReportStart(sender As Object, e As System.EventArgs) Handles MyBase.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(sender As Object, e As System.EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = System.Drawing.Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = System.Drawing.Color.White
        End If
        ' The flag flips after the colour is chosen, so rows run white, grey, white, and so on.
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader_Format(sender As Object, e As System.EventArgs) Handles GroupHeader.Format
        sudaLicha = False
    End Sub

End Class
