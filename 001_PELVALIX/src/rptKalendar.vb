''' <summary>
''' Creates the report with the given heading and filter text shown in its labels.
''' </summary>
Public Class rptKalendar

    Public Sub New(nadpis As String, filtr As String)

        MyBase.New()

        Me.InitializeComponent()

        ' Labels exist only after InitializeComponent, so texts are assigned afterwards.
        Me.lblNadpis.Text = nadpis
        Me.lblFiltr.Text = filtr

        Me.muzuBarvitRadkyZprincipu = False

    End Sub

End Class
