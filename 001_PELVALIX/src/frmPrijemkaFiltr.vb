''' <summary>
''' Receipt filter dialog: on load, the bindings are built against the PrijemkaFiltr type, and only
''' then is the Filtr instance attached as the data source.
''' </summary>
Public Class frmPrijemkaFiltr

    Private Sub KlientFiltr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        myContext = GetAnotherContext()
        Filtr.Nazev = ""
        bsFiltr.DataSource = GetType(PrijemkaFiltr)
        FiltrDatumPanel1.Bind(bsFiltr, "DatumOd", "DatumDo")
        PripojCombo(cmbSklad, CreateSkladyDictionary(myContext, True), "key", "value", bsFiltr, "SkladID")
        bsFiltr.DataSource = Filtr
    End Sub

End Class
