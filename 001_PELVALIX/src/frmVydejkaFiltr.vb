' On load, empties Filtr.Nazev and binds the date panel and cmbSklad while bsFiltr holds only the
' VydejkaFiltr type.
Imports DevExpress.XtraEditors
Public Class frmVydejkaFiltr
  Private Sub KlientFiltr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    myContext = GetAnotherContext()
    Filtr.Nazev = ""
    bsFiltr.DataSource = GetType(VydejkaFiltr)
    FiltrDatumPanel1.Bind(bsFiltr, "DatumOd", "DatumDo")

    PripojCombo(cmbSklad, CreateSkladyDictionary(myContext, True), "key", "value", bsFiltr, "SkladID")
    ' Filtr is assigned only after both bindings are in place.
    bsFiltr.DataSource = Filtr
  End Sub
End Class
