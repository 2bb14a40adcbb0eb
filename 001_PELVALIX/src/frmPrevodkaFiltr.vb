''' <summary>
''' On load, empties Filtr.Nazev and binds FiltrDatumPanel1 while bsFiltr holds only the
''' ZapujckaFiltr type, then hands bsFiltr the Filtr object.
''' </summary>
Public Class frmPrevodkaFiltr

  Private Sub KlientFiltr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Filtr.Nazev = ""

    bsFiltr.DataSource = GetType(ZapujckaFiltr)
    FiltrDatumPanel1.Bind(bsFiltr, "DatumOd", "DatumDo")
    bsFiltr.DataSource = Filtr
  End Sub
End Class
