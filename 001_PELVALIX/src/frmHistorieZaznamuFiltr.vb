''' <summary>
''' Binds the record-history filter form's date range and record-limit combo to the Filtr object.
''' </summary>
Public Class frmHistorieZaznamuFiltr
    Private isInitializing As Boolean

    Private Sub frmHistorieZaznamuFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bsFiltr.DataSource = GetType(ZaznamyFiltr)

        FiltrDatumPanel1.Bind(bsFiltr, "DatumOd", "DatumDo")

        ' max pocet
        Dim dict As New Dictionary(Of Long, String)

        dict.Add(100, "prvních 100")
        dict.Add(1000, "prvních 1 000")
        dict.Add(10000, "prvních 10 000")
        ' Key 0 pairs with the "all records" text, unlike the numeric limits above.
        dict.Add(0, "všechny záznamy")

        mod9.PripojCombo(cmbPocetZaznamu, dict, "key", "value", bsFiltr, "PocetZaznamu")

        ' The Filtr instance is attached only after every binding exists on the typed source.
        bsFiltr.DataSource = Filtr
    End Sub
End Class
