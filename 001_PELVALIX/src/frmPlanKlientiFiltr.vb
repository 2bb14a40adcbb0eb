''' <summary>
''' Binds the filter form's combos and lookups to one binding source, first against the
''' PlanKlientiFiltr type, then against the Filtr object they edit.
''' </summary>
Public Class frmPlanKlientiFiltr

    Private isInitializing As Boolean

    Private Sub frmOdpracFiltr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        Filtr.Nazev = ""

        ' Binding to the type lets the controls below attach by property name before a filter
        ' instance is supplied.
        bsFiltr.DataSource = GetType(PlanKlientiFiltr)

        ' Each key is the value stored in status when its label is chosen.
        Dim dc As New Dictionary(Of Integer, String)
        dc.Add(0, "S platnou smlouvou") '0
        dc.Add(1, "Bez platné smlouvy") '1
        dc.Add(2, "Všichni klienti") '2
        PripojCombo(cmbStatus, dc, "key", "value", bsFiltr, "status")


        PripojComboText(cmbOkrsek, VsechnyOkrsky, "nazev", bsFiltr, "okrsek")

        PripojComboText(cmbDonator, VsichniDonatori, "nazev", bsFiltr, "donator")

        PripojSearchLookUpEditTextRIP(cmbKlicovy2, VsechnyPecovatelkyList, bsFiltr, "PracovníK", "klicovy", True, False, False)
        PripojSearchLookUpEditTextRIP(cmbPecovatelka2, VsechnyPecovatelkyList, bsFiltr, "PracovníK", "pecovatelka", True, False, False)

        PripojComboText(cmbTrasa, VsechnyTrasy, "nazev", bsFiltr, "trasavs")

        ' Must come last so every binding set up above reads and writes Filtr.
        bsFiltr.DataSource = Filtr

    End Sub

End Class
