''' <summary>
''' Binds the date panel to DatumOd and DatumDo using the HistoriePrihlaseniFiltr type's schema,
''' then replaces the data source with the Filtr instance.
''' </summary>
Public Class frmHistoriePrihlaseniFiltr

    Private isInitializing As Boolean


    Private Sub frmHistoriePrihlaseniFiltr_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        bsFiltr.DataSource = GetType(HistoriePrihlaseniFiltr)
        FiltrDatumPanel1.Bind(bsFiltr, "DatumOd", "DatumDo")

        bsFiltr.DataSource = Filtr
    End Sub
End Class
