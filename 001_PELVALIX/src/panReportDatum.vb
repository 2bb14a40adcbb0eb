''' <summary>
''' A report filter panel for picking a single day from a date editor, with two quick links set on
''' load to today and yesterday. Reading DatumOd returns the editor's date with the time dropped,
''' and reading DatumDo returns that date passed through Posledniho. Both setters write only the
''' date part into the editor, and DatumOd also blanks the editor text when given DateTime.MinValue.
''' </summary>
Public Class panReportDatum

#Region "Gets/Sets"
    Public Property DatumOd() As DateTime
        Get
            Return deDatum.DateTime.Date
        End Get
        Set(value As DateTime)
            deDatum.DateTime = value.Date
            ' DateTime.MinValue is treated as "no date", so the editor text is cleared and the
            ' field shows empty.
            If value = DateTime.MinValue Then
                deDatum.Text = ""
            End If
        End Set
    End Property
    Public Property DatumDo() As DateTime
        Get
            Return Posledniho(deDatum.DateTime.Date)
        End Get
        Set(value As DateTime)
            deDatum.DateTime = value.Date
        End Set
    End Property
#End Region

#Region "Events"
    Private Sub panReportDatum_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dtmAktualni As Date = Now.Date
        Dim dtmVcera As Date = DateAdd(DateInterval.Day, -1, dtmAktualni).Date
        ' Each link's Tag holds the date itself, so its click handler can assign it straight to
        ' the editor; the dates are fixed at load time.
        Me.lnkDnes.Tag = dtmAktualni
        Me.lnkDnes.Text = String.Format("dnes - {0:d}", dtmAktualni)
        Me.lnkVcera.Tag = dtmVcera
        Me.lnkVcera.Text = String.Format("včera - {0:d}", dtmVcera)
    End Sub
    Private Sub lnkDnes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDnes.LinkClicked
        deDatum.EditValue = Me.lnkDnes.Tag
    End Sub
    Private Sub lnkVcera_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkVcera.LinkClicked
        deDatum.EditValue = Me.lnkVcera.Tag
    End Sub
#End Region

End Class
