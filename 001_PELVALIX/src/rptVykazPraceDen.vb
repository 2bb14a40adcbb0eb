' A daily work report that labels its filter with the date in DatumOd and stripes its detail rows,
' alternating white and gray from a flag reset at report start.
Partial Public Class rptVykazPraceDen
    Inherits clsWelberioDailyReport
    Implements ICloneable
    Dim sudaLicha As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the ActiveReports designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub rptVykazPrace_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        sudaLicha = False
        lblFiltr.Text = String.Format("Datum {0:d}", DatumOd)
    End Sub

    ''' <summary>
    ''' Reads the flag and then flips it, so the rows come out white, gray, white, gray.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        If sudaLicha Then
            Sections("Detail").BackColor = Drawing.Color.Gainsboro
        Else
            Sections("Detail").BackColor = Drawing.Color.White
        End If
        sudaLicha = Not sudaLicha
    End Sub

    Private Sub GroupHeader_Format(ByVal sender As Object, ByVal e As EventArgs)
        sudaLicha = False
    End Sub
    ''' <summary>
    ''' Builds a fresh report, so no field of this one is copied.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Return New rptVykazPraceDen()
    End Function 'Clone
End Class
