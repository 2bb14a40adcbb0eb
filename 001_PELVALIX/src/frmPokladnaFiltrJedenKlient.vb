' On load, binds a client lookup and the DRUHPOKLADNY combo to a PokladnaFiltrJedenKlient filter
' through bsFiltr, then attaches Filtr as the live source.
Imports DevExpress.XtraEditors.Repository

Public Class frmPokladnaFiltrJedenKlient
    Dim isInitializing As Boolean


    Private Sub pokladnaFiltr_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        bsFiltr.DataSource = GetType(PokladnaFiltrJedenKlient)

        PripojSearchLookUpEdit(cmbKlienti2, KlientiCache.GetList(), bsFiltr, "KLIENTID", False, False, False, False)
        PripojComboText(Me.cmbDruhPokladny, VsechnyPokladny, "NAZEV", bsFiltr, "DRUHPOKLADNY")

        ' Replacing the type with Filtr keeps the bindings made above and redirects them to that
        ' object.
        bsFiltr.DataSource = Filtr
    End Sub

End Class
