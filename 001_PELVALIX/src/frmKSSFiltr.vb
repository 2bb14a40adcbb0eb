''' <summary>
''' Sets up the filter form by binding the date panel and both status combos through bsFiltr to
''' KSSFiltr properties, then pointing bsFiltr at the Filtr instance.
''' </summary>
Public Class frmKSSFiltr
    Private Sub KnihaDPSFiltr_Load(sender As Object, e As EventArgs) Handles Me.Load
        bsFiltr.DataSource = GetType(KSSFiltr)
        FiltrDatumPanel1.Bind(bsFiltr, "DatumOd", "DatumDo")
        PripojCombo(cmbStatus, modul.CreateKssStatusDictionary, "key", "value", bsFiltr, "Status")
        PripojCombo(cmbKlienti, modul.CreateKlientStatusDictionary, "key", "value", bsFiltr, "StatusKlienta")
        bsFiltr.DataSource = Filtr
    End Sub


End Class
