' Binds the contract filter form's combo boxes and validity date panel to bsFiltr, first against
' the SmlouvaFiltr type and then against the Filtr object.
Partial Public Class frmSmlouvaFiltr

    ''' <summary>
    ''' Stays True only while InitializeComponent runs.
    ''' </summary>
    Private isInitializing As Boolean = True ' Flaga pro inicializaci

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Nastavení po inicializaci
        isInitializing = False  ' Inicializace dokončena
    End Sub

    Private Sub KontrolaFiltr_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Setting the type first lets the bindings form before an instance is assigned.
        bsFiltr.DataSource = GetType(SmlouvaFiltr)
        Call PripojComboText(cmbOkrsek, VsechnyOkrsky, "nazev", bsFiltr, "okrsek")
        Call PripojComboText(cmbSablona, VsechnyRSablony, "nazev", bsFiltr, "rsablona")

        PlatnostDatumPanel.lblDatumOd.Text = "Platnost od:"
        PlatnostDatumPanel.lblDatumDo.Text = "Platnost do:"
        PlatnostDatumPanel.Bind(bsFiltr, "DatumZahajeniOd", "DatumZahajeniDo")

        bsFiltr.DataSource = Filtr

    End Sub

End Class
