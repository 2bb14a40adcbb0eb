''' <summary>
''' Monthly report that fills each pair of heading, address and amount-in-words labels with
''' identical values: headings from DatumOd and the constructor's address when the report starts,
''' and the words from the CASTKA field as each detail row is formatted.
''' </summary>
Public Class rptVratky
    Inherits PELVALIX.clsWelberioMonthlyReport
    Implements ICloneable

    Dim StvrzenkaAdresa As String

    Public Sub New(ByVal StvrzenkaAdresa As String)
        MyBase.New
        InitializeComponent()
        Me.StvrzenkaAdresa = StvrzenkaAdresa
        Me.muzuBarvitRadkyZprincipu = False
    End Sub

    Private Sub rptVratky_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ReportStart
        Me.lblNadpis.Text = "Vratka na/za " & Me.DatumOd.ToString("MMMM yyyy")
        Me.lblNadpis2.Text = "Vratka na/za " & Me.DatumOd.ToString("MMMM yyyy")
        Me.lblAdrA1.Text = StvrzenkaAdresa
        Me.lblAdrA2.Text = StvrzenkaAdresa
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' CDec throws if CASTKA is DBNull or not numeric.
        Me.txtSlovy.Text = modul.Slovy(CDec(Me.Fields("CASTKA").Value))
        Me.txtSlovy2.Text = modul.Slovy(CDec(Me.Fields("CASTKA").Value))
    End Sub

    Function Clone() As Object Implements System.ICloneable.Clone
        ' Only the address is passed on, so DatumOd and other settings must be set again on the
        ' clone.
        Return New rptVratky(StvrzenkaAdresa)
    End Function
End Class
