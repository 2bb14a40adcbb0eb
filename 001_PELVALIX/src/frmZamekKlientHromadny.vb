''' <summary>
''' Edits a single LOCK_KLIENT instance, created with the form and exposed through TatoEntita, by
''' binding it through bsData when the form loads. SetMesic writes the date range straight into that
''' same instance.
''' </summary>
Public Class frmZamekKlientHromadny

    Private _tatoEntita As New LOCK_KLIENT
    Public ReadOnly Property TatoEntita() As LOCK_KLIENT
        Get
            Return _tatoEntita
        End Get
    End Property

    Private Sub frmZamekKlientHromadny_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        OkCancelHelpPanel.SetVisibleHistorieZaznamy(False)

        Me.AcceptButton = OkCancelHelpPanel.cmdOK
        Me.CancelButton = OkCancelHelpPanel.cmdZrusit

        PripojCombo(cmbDPS, VsechnyTypyZamku, "ID", "NAZEV", bsData, "TYPZAMKU")

        ' The month control stays read-only, so the period is set only in code through SetMesic.
        ctlMesic.Enabled = False
        bsData.DataSource = _tatoEntita
        NastavMaxLength(Me)
        Me.MdiParent = Nothing

    End Sub

    Public Sub SetMesic(ByVal datumOd As DateTime, ByVal datumDo As DateTime)

        _tatoEntita.DATUMOD = datumOd
        _tatoEntita.DATUMDO = datumDo

    End Sub

    Private Sub frmHelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Napoveda("Zamky_klienta")
    End Sub

End Class
