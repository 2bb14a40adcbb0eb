' Builds an ActiveReports report whose heading label shows the title passed to the constructor.
Imports GrapeCity.ActiveReports

Public Class rptTrasySCarovymikody

    Public Sub New(nadpis As String)
        InitializeComponent()
        Me.lblNadpis.Text = nadpis

    End Sub

End Class
