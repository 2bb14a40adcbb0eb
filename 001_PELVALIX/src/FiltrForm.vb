''' <summary>
''' Filter dialog that sets its caption on load, then calls the overridable nactiFiltr hook, which
''' is empty here; the disable button clears the public Filtr object.
''' </summary>
Public Class FiltrForm
    'filtr vždy musí obsahovat properties (i prázdné property)
    Public Filtr As ObecnyFiltr
    Public myContext As DDataContext = Nothing

    Private Sub frmBasicFiltr_Load(ByVal sender As System.Object,
                                   ByVal e As System.EventArgs) _
        Handles MyBase.Load

        Text = "Filtr"
        ' načtení filtrů
        nactiFiltr()
    End Sub

    Protected Overridable Sub nactiFiltr()
    End Sub

    Private Sub cmdVypnoutFiltr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdVypnoutFiltr.Click

        ' Filtr must already be assigned here, since clear is called on it with no null check.
        Me.Filtr.clear()
    End Sub
End Class
