''' <summary>
''' Binds the diner, district and route combo boxes to a filter object through bsFiltr, creating the
''' bindings against the ObedFiltr type first and only then attaching the Filtr instance.
''' </summary>
Public Class frmObedFiltr
    Private isInitializing As Boolean = True

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        isInitializing = False
    End Sub

    Private Sub ObedFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bsFiltr.DataSource = GetType(ObedFiltr)
        ' The four integer keys, 0 to 3, pair with these labels.
        Dim _Stravnici As New Dictionary(Of Integer, String) From {
            {0, "Všichni strávníci"},
            {1, "Pouze klienti"},
            {2, "Pouze pracovníci"},
            {3, "Pouze cizí strávníci"}
        }

        PripojCombo(cmbStravnici, _Stravnici, "key", "value", bsFiltr, "stravnici")
        PripojComboText(cmbOkrsek, VsechnyOkrsky, "NAZEV", bsFiltr, "OKRSEK")
        PripojComboText(cmbTrasa, VsechnyTrasy, "NAZEV", bsFiltr, "TRASA")

        ' Replacing the type with Filtr lets the bindings made above work on that object.
        bsFiltr.DataSource = Filtr

    End Sub

End Class
