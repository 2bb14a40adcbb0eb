''' <summary>
''' On load, binds the client-status and district combo boxes through bsFiltr to ZavislostFiltr
''' properties, then points bsFiltr at the Filtr instance.
''' </summary>
Public Class frmZavislostFiltr
    Private Sub KnihaDPSFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting a type as the source lets the combo bindings form before Filtr is attached.
        bsFiltr.DataSource = GetType(ZavislostFiltr)

        mod9.PripojCombo(cmbKlienti, modul.CreateKlientStatusDictionary(), "key", "value", bsFiltr, "StatusKlienta")
        mod9.PripojComboText(cmbOkrsek, mod9.VsechnyOkrsky, "nazev", bsFiltr, "okrsek")
        bsFiltr.DataSource = Filtr
    End Sub
End Class
