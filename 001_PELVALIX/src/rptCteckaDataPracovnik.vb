' Report that prints the filter text given to its constructor and shades detail rows alternately
' white and Gainsboro, restarting with white at report start and at each group header.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports GrapeCity.ActiveReports

Public Class rptCteckaDataPracovnik
    ''' <summary>
    ''' False means the next detail row is painted white.
    ''' </summary>
    Dim sudaLicha As Boolean


    Public Sub New(ByVal filtr As String)

        'This call is required by the ActiveReports Designer
        InitializeComponent()

        Me.lblFiltr.Text = filtr

    End Sub

    Private Sub rptCteckaDataPracovnik_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
    End Sub




    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Sections("Detail").BackColor = Drawing.Color.Gainsboro
        Else
            Sections("Detail").BackColor = Drawing.Color.White
        End If
        ' Toggled after colouring, so within a group rows go white, Gainsboro, white.
        sudaLicha = Not sudaLicha
    End Sub


  

    Private Sub GroupHeader_Format(sender As Object, e As EventArgs) Handles GroupHeader.Format
        sudaLicha = False
    End Sub
End Class
