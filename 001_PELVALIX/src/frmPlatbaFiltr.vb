''' <summary>
''' On load, binds four lookup controls to properties of PlatbaFiltr through bsFiltr, then points
''' bsFiltr at the shared Filtr object so edits land there.
''' </summary>
Public Class frmPlatbaFiltr
    Dim isInitializing As Boolean

    Private Sub KlientFiltr_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Setting the source to the type first lets the bindings below resolve their property
        ' names before any filter instance exists.
        bsFiltr.DataSource = GetType(PlatbaFiltr)
        PripojComboText(Me.cmbOkrsek, VsechnyOkrsky, "NAZEV", bsFiltr, "OKRSEK")
        PripojSearchLookUpEditTextRIP(Me.cmbPecovatelka2, mod9.VsechnyPecovatelkyList, bsFiltr, "PracovníK", "PECOVATELKA", True, False, False)
        PripojComboText(Me.cmbDonator, VsichniDonatori, "NAZEV", bsFiltr, "DONATOR")
        PripojComboText(Me.cmbTrasa, VsechnyTrasy, "NAZEV", bsFiltr, "TRASA")
        bsFiltr.DataSource = Filtr
    End Sub
End Class
