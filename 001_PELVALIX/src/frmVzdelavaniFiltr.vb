' Binds the date panel to the filter's DatumOd and DatumDo properties, then attaches the Filtr
' instance.
Imports DevExpress.XtraEditors

Public Class frmVzdelavaniFiltr
    Private Sub KnihaDPSFiltr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A type as data source gives the bindings a schema before any object exists.
        bsFiltr.DataSource = GetType(VzdelavaniFiltr)
        FiltrDatumPanel1.Bind(bsFiltr, NameOf(VzdelavaniFiltr.DatumOd), NameOf(VzdelavaniFiltr.DatumDo))
        bsFiltr.DataSource = Filtr
    End Sub

End Class
