Partial Public Class frmKnihaDPSFiltr

    Private isInitializing As Boolean = True


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.isInitializing = False
    End Sub

    Private Sub KnihaDPSFiltr_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Bind against the type first; the real filter object is assigned only after every binding
        ' exists.
        Me.bsFiltr.DataSource = GetType(KnihaDPSFiltr)

        Me.FiltrDatumPanel1.Bind(Me.bsFiltr, "BydliOd", "BydliDo")
        Me.FiltrDatumPanel1.lblDatumOd.Text = "Bydlí od:"
        Me.FiltrDatumPanel1.lblDatumDo.Text = "Bydlí do:"

        Call PripojComboText(Me.cmbDPS, VsechnaDPS,"NAZEV", Me.bsFiltr, "DPS")

        ' Swapping in the instance refreshes every bound control.
        Me.bsFiltr.DataSource = Filtr
    End Sub

End Class
