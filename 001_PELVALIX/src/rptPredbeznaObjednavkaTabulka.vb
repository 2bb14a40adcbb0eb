' Shows the filter text passed to the constructor and shades detail rows alternately white and
' gray, resetting at report start and at each group header so every group's first row is white.
Imports System
Imports System.Drawing
Imports System.Web

Partial Public Class rptPredbeznaObjednavkaTabulka
    Inherits clsWelberioReport

    ''' <summary>
    ''' True when the next formatted detail row gets the gray background.
    ''' </summary>
    Private sudaLicha As Boolean

    Public Sub New(ByVal filtr As String)
        MyBase.New()
        InitializeComponent()
        lblFiltr.Text = filtr
    End Sub

    Private Sub rptPredbeznaObjednavka_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").BackColor = Color.Gainsboro
        Else
            Me.Sections("Detail").BackColor = Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles GroupHeader.Format
        sudaLicha = False
    End Sub
End Class
