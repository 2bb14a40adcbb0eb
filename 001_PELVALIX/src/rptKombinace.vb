''' <summary>
''' Fills the report's filter label at ReportStart with the DatumOd to DatumDo period, formatted
''' with "d", and the operation names passed to the constructor; Clone builds a new report from
''' those names alone.
''' </summary>
Public Class rptKombinace

    Private VybraneAsSeznamNazvu As String
    Public Sub New(VybraneAsSeznamNazvu As String)
        MyBase.New

        ' Toto volání je vyžadováno návrhářem.
        InitializeComponent()

        ' Přidáte veškerý kód inicializace po volání Inicialized().
        Me.VybraneAsSeznamNazvu = VybraneAsSeznamNazvu
        muzuBarvitRadkyZprincipu = False
    End Sub


    Private Sub rptKombinace_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        lblFiltr.Text = String.Format(
            "Období od {0:d} do {1:d}, úkony: {2}", DatumOd, DatumDo, VybraneAsSeznamNazvu)
    End Sub


    Public Function Clone() As Object Implements ICloneable.Clone
        Return New rptKombinace(VybraneAsSeznamNazvu)
    End Function

 
End Class
