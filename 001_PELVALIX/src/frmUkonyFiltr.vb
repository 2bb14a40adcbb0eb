''' <summary>
''' Loading the form binds the four combo boxes and the date panel to the filter's properties, then
''' hands over the filter object itself.
''' </summary>
Public Class frmUkonyFiltr
    Private isInitializing As Boolean
    Private Sub UkonyFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A Type as DataSource lets bindings be built from the property schema before any instance
        ' exists.
        bsFiltr.DataSource = GetType(UkonyFiltr)
        PripojComboText(cmbUkon, VsechnyUkony, "nazev", bsFiltr, NameOf(UkonyFiltr.ukon))
        PripojComboText(cmbOkrsek, VsechnyOkrsky, "nazev", bsFiltr, NameOf(UkonyFiltr.okrsek))
        PripojComboText(cmbUrad, VsichniDonatori, "nazev", bsFiltr, NameOf(UkonyFiltr.urad))
        PripojComboText(cmbSablona, VsechnyRSablony, "nazev", bsFiltr, NameOf(UkonyFiltr.rsablona))
        PlatnostDatumPanel.lblDatumOd.Text = "Platnost od:"
        PlatnostDatumPanel.lblDatumDo.Text = "Platnost do:"
        PlatnostDatumPanel.Bind(bsFiltr, NameOf(UkonyFiltr.DatumZahajeniOd), NameOf(UkonyFiltr.DatumZahajeniDo))
        ' Swapping in the real object keeps the bindings already made.
        bsFiltr.DataSource = Filtr
    End Sub
End Class
