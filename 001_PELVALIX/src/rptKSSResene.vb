''' <summary>
''' Needs addressed in the social service cards in each month of a year (spPrintKSSResenePotreby:
''' OBLAST, POTREBA, M1 to M12), one row per need.
''' </summary>
Public Class rptKSSResene

    Public Sub New(ByVal rok As Integer)
        MyBase.New()
        InitializeComponent()
        Me.lblNadpis.Text = String.Format("Seznam řešených potřeb v roce {0}", rok)
    End Sub
End Class
