''' <summary>
''' On load, binds the okrsek image combo and the date-range panel to bsFiltr's okrsek, DatumOd and
''' DatumDo members, then sets Filtr as bsFiltr's data source.
''' </summary>
Public Class frmTestSobestacnostFiltr
    Private Sub frmTestSobestacnostFiltr_Load(sender As Object, e As EventArgs) Handles Me.Load
        myContext = GetAnotherContext()
        PripojComboImage(cmbOkrsek2, CreateOkrsekDictionary(myContext, True), bsFiltr, "okrsek", CreateOkrsekImageList(myContext, True), True)
        cmbOkrsek2.Properties.NullText = "(všechny okrsky)"
        FiltrDatumPanel1.Bind(bsFiltr, "DatumOd", "DatumDo")
        bsFiltr.DataSource = Filtr
    End Sub
End Class
