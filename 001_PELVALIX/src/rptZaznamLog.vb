Partial Public Class rptZaznamLog
    Inherits PELVALIX.clsWelberioReport

    Public Sub New(entita As String)
        MyBase.New()

        'This call is required by the ActiveReports Designer
        'Do not modify it using the code editor.
        InitializeComponent()

        ' Must follow InitializeComponent, which sets the designer's default title.
        lblNadpis.Text = String.Format("Historie změn - {0}", entita)
    End Sub
End Class
