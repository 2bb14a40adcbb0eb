''' <summary>
''' On load, links cmbDruhPokladny to the DRUHPOKLADNY property through bsFiltr, then points bsFiltr
''' at Filtr.
''' </summary>
Public Class frmPokladnaFiltr
    Private isInitializing As Boolean

    Private Sub pokladnaFiltr_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Binding to the type first lets the combo binding resolve PokladnaFiltr's properties
        ' before the Filtr instance is assigned.
        bsFiltr.DataSource = GetType(PokladnaFiltr)
        PripojComboText(Me.cmbDruhPokladny, mod9.VsechnyPokladny, "NAZEV", Me.bsFiltr, "DRUHPOKLADNY")
        bsFiltr.DataSource = Filtr
    End Sub

End Class
