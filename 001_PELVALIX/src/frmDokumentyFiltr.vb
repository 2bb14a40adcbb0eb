''' <summary>
''' Binds the document filter form's date range and agenda combo to the Filtr object.
''' </summary>
Public Class frmDokumentyFiltr
    Private Sub KnihaDPSFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The typed source comes first so the bindings can resolve property names before the Filtr
        ' instance is attached.
        bsFiltr.DataSource = GetType(DokumentyFiltr)

        Me.FiltrDatumPanel.Bind(bsFiltr, "DatumOd", "DatumDo")

        mod9.PripojCombo(cmbAgenda, modul.CreateDokumentyAgendaDictionary, "key", "value", bsFiltr, "Agenda")

        bsFiltr.DataSource = Filtr
    End Sub

    Private Sub VypnoutFiltr(sender As Object, e As System.EventArgs)
        Filtr.clear()
    End Sub
End Class
