' Formats each detail row of an ActiveReports report with alternating row shading, a text label
' for the ZAVISLOST level and Ano/Ne for the MAPS flag. ReportStart resets the shading flag so
' every run starts with a white row.
Imports GrapeCity.ActiveReports.Document.Section

Public Class rptKnihaDPS

    ''' <summary>
    ''' Flipped after each detail row; True shades the next row gray.
    ''' </summary>
    Private sudaLicha As Boolean
    Dim zavislostText As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub rptKnihaDPS_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Me.Sections("Detail").backcolor = Color.Gainsboro
        Else
            Me.Sections("Detail").backcolor = Color.White
        End If
        sudaLicha = Not sudaLicha

        ' Cleared per row, so ZAVISLOST values outside 0–4 show empty text rather than the
        ' previous row's label.
        zavislostText = ""
        Select Case CInt(Fields("ZAVISLOST").Value)
            Case 0
                zavislostText = ""
            Case 1
                zavislostText = "1 - lehká závislost"
            Case 2
                zavislostText = "2 - středně těžká závislost"
            Case 3
                zavislostText = "3 - těžká závislost"
            Case 4
                zavislostText = "4 - úplná závislost"
        End Select
        txtZavislost.Text = zavislostText

        If CBool(Fields("MAPS").Value) Then
            txtMaPS.Text = "Ano"
        Else
            txtMaPS.Text = "Ne"
        End If

    End Sub


End Class
