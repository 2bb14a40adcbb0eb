Public Class frmUdalostExport
    ''' <summary>
    ''' pocetUdalosti is only shown in the text. Open returns Retry, Save as returns OK, and Cancel
    ''' or Esc returns Cancel.
    ''' </summary>
    Public Sub New(ByVal pocetUdalosti As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.txtText.Text = String.Format("K exportu do formátu iCal je připraveno celkem {0} událostí. Soubor ve formátu iCal můžete uložit a hned otevřít ve výchozím programu (tlačítko 'Otevřít') NEBO jen uložit a použít později (tlačítko 'Uložit jako...').", pocetUdalosti)

    End Sub

    Private Sub btnNapoveda_Click(sender As Object, e As EventArgs) Handles btnNapoveda.Click
        mod9.Napoveda("Seznam_udalosti")
    End Sub
End Class
