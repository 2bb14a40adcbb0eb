''' <summary>
''' Report that shows the given filter text in a label, alternates detail row backgrounds between
''' white and gainsboro, and puts each row's title before its surname when a title exists.
''' </summary>
Public Class rptJubilea

    Private sudaLicha As Boolean

    Public Sub New(filtr As String)
        MyBase.New()
        InitializeComponent()
        lblFiltr.Text = filtr
    End Sub

    Private Sub rptSeznamKlientu_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart
        ' Reset per run so the first detail row is always white.
        sudaLicha = False

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
        Dim POZNAMKA As String = CStr(Me.Fields("TITUL").Value)
        Dim PRIJM As String = CStr(Me.Fields("PRAJM").Value)
        ' An empty title leaves the surname alone; title "Dr." and surname "Smith" give "Dr.
        ' Smith".
        If String.IsNullOrEmpty(POZNAMKA) Then
            Me.txtPRAJM.Text = PRIJM
        Else
            Me.txtPRAJM.Text = String.Format("{0} {1}", POZNAMKA, PRIJM)
        End If

    End Sub

End Class
