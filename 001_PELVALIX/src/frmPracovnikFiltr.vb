' Filter form whose load handler fills status and group combo boxes and binds them through bsFiltr
' to Filtr, which VypnoutFiltr clears.
Imports DevExpress.XtraEditors


Public Class frmPracovnikFiltr
    Private isInitializing As Boolean

    Private Sub KlientFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        Filtr.Nazev = ""

        ' Binding to the type first lets the combos attach to the PracovnikFiltr properties before
        ' the source is swapped to the Filtr instance.
        bsFiltr.DataSource = GetType(PracovnikFiltr)
        PripojCombo(cmbStatus, CreatePracovnikStatusDictionary(), "key", "value", bsFiltr, "Status")
        PripojComboText(cmbSkupina1, myContext.VwPracovnikSkupina1s, "SKUPINA1", bsFiltr, "SKUPINA1")
        PripojComboText(cmbSkupina2, myContext.VwPracovnikSkupina2s, "SKUPINA2", bsFiltr, "SKUPINA2")

        bsFiltr.DataSource = Filtr
    End Sub

    Private Sub VypnoutFiltr(sender As Object, e As EventArgs)
        Filtr.clear()
    End Sub

    Private Sub cmdPouzitFiltr_Click(sender As Object, e As EventArgs)
    End Sub

End Class
