''' <summary>
''' Price of the care provided in each month of a year (spCenaPece: MESIC, CELKEM) with the year total.
''' </summary>
Public Class rptCenaPeceRok

    Public Sub New(ByVal nadpis As String)
        MyBase.New()
        InitializeComponent()
        Me.lblNadpis.Text = nadpis
    End Sub
End Class
