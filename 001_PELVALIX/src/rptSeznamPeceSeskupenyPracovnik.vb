''' <summary>
''' Report whose heading is filled from the pecovatelka string given to the constructor, once the
''' report starts; Clone builds a new report from the same string.
''' </summary>
Public Class rptSeznamPeceSeskupenyPracovnik
    Private pecovatelka As String

    Public Sub New(ByVal pecovatelka As String)
        MyBase.New()

        'Inicializace komponent
        InitializeComponent()

        Me.pecovatelka = pecovatelka
    End Sub

    Private Sub rptSeznamPeceSeskupenyPracovnik_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        lblNadpis.Text = "Přehled poskytnuté péče, " & Me.pecovatelka
    End Sub

#Region "ICloneable Members"

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Goes through the constructor, so the copy gets freshly initialized components, not this
        ' instance's state.
        Return New rptSeznamPeceSeskupenyPracovnik(Me.pecovatelka)
    End Function

#End Region
End Class
