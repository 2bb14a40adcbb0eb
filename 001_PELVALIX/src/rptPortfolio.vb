' Section report that shades every second detail row gray and sizes one detail text box to match
' another's height before printing.
Imports GrapeCity.ActiveReports

Public Class rptPortfolio

    Dim rNumber As Long

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.BeforePrint
        Me.Sections("Detail").Controls("txtPocetKlientu").Height = Me.Sections("Detail").Controls("txtUkony").Height
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The counter goes 1, then 2 and back to 0, so rows print white, gray, white, gray and so
        ' on.
        rNumber += 1
        If rNumber = 2 Then
            Me.Sections("Detail").BackColor = Color.Gray
            rNumber = 0
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
    End Sub

End Class
