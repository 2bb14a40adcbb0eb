''' <summary>
''' Edits one PECE record. The TatoPeceID setter must run before the form loads, because it creates
''' the data context and loads the record, or creates a new one for ID 0, which Load then binds to
''' bsPece. Load always attaches the caregiver lookup, and shows the meal frame with route and
''' meal-number combos only for OBEDOVY actions. One button commits the bindings and saves through
''' the same context before closing; the other only closes. A link opens frmKalendar2 for the
''' record's month.
''' </summary>
Friend Class frmPeceDetail

    Private IsInitializing As Boolean = True
    Private myContext As DDataContext = Nothing
    Private TatoPece As PECE

    Public Sub New()
        InitializeComponent()
        IsInitializing = False
        MdiParent = My.Forms.frmStart
        My.Forms.frmStart.Show()
    End Sub

    Public Property TatoPeceID As Integer
        Get
            Return TatoPece.ID
        End Get
        Set(value As Integer)
            ' The context is created once and reused, so repeated sets and the later save share
            ' it.
            If myContext Is Nothing Then myContext = mod9.GetAnotherContext
            If value = 0 Then
                TatoPece = New PECE
            Else
                TatoPece = FindByID(Of PECE)(value, myContext)
            End If
        End Set
    End Property

    Private Sub _cmdJakaPece_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cmdJakaPece_1.Click
        Close()
    End Sub

    Private Sub _cmdJakaPece_0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cmdJakaPece_0.Click
        ' Validate and EndEdit push pending control edits into TatoPece, so the last typed value
        ' is included in the save.
        Validate()
        bsPece.EndEdit()
        mod9.SaveToDB(myContext, True, False)
        Close()

    End Sub

    Private Sub frmPeceDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        PripojSearchLookUpEditImageRIP(cmbPecovatelka, CreatePracovniciCombo(), bsPece, "PECOVATELKA", True, False, False, False)
        If TatoPece.UKONYUKONY.UKONUKON.OBEDOVY Then
            fraObed.Visible = True
            PripojComboImage(cmbTrasa2, CreateTrasyDictionary(myContext, False), bsPece, "TRASA", CreateTrasyImageList(myContext, False), True)
            cmbTrasa2.Properties.NullText = "(bez trasy)"
            PripojCombo(cmbCisObeda, VsechnaCislaObedu, "ID", "NAZEVAZKRATKA", bsPece, "CISOBEDA")
        Else
            fraObed.Visible = False
        End If
        lblUkon.Text = TatoPece.UKONYUKONY.UKONUKON.NAZEV
        lblNazevKlienta.Text = TatoPece.UKONYUKONY.ROZHODNUTIROZHODNUTI.KLIENTKLIENT.PRAJM
        bsPece.DataSource = TatoPece

        NastavMaxLength(Me)

    End Sub

    Private Sub lnkMesic_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkMesic.LinkClicked
        Dim frm As New frmKalendar2 With {.MdiParent = frmStart}
        frm.TytoUkony = TatoPece.UKONYUKONY
        ' DATUM must have a value; a DATUM of 17 March gives 1 March.
        frm.Mesic = DateSerial(Year(TatoPece.DATUM.Value), Month(TatoPece.DATUM.Value), 1)
        frm.Show()
    End Sub

End Class
