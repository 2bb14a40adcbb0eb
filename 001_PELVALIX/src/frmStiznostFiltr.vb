''' <summary>
''' Binds the filter form's date range and combos to a filter object, bound first to its type and
''' then to the instance.
''' </summary>
Public Class frmStiznostFiltr

    Private isInitializing As Boolean

    Private Sub KontrolaFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Binding to the type lets the bindings below be set up before the instance exists.
        bsFiltr.DataSource = GetType(StiznostFiltr)

        Me.PlatnostDatumPanel.Bind(bsFiltr, "DatumOd", "DatumDo")

        Dim a As Dictionary(Of Integer, String)
        a = VsechnyOkrsky.ToDictionary(Function(f) f.ID, Function(f) f.NAZEV)
        ' Key 0 means every district; Add throws if a district already has ID 0.
        a.Add(0, "(všechny okrsky)")
        PripojCombo(cmbOkrsek, a, "key", "value", bsFiltr, "Okrsek")
        myContext = GetAnotherContext()

        PripojCombo(cmbTyp, CreateStiznostiTypyDictionary(myContext, True), "key", "value", bsFiltr, "Typ")

        ' Switching to the instance makes the bound controls show and edit it.
        bsFiltr.DataSource = Filtr
    End Sub

End Class
