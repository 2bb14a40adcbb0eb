''' <summary>
''' A report filter panel for picking one calendar month with a month combo (indexes 0 to 11) and a
''' year up-down. DatumOd builds the first day of the chosen month, and DatumDo builds the last day
''' from DatumOd. Both setters keep only the year and month of the value and ignore the day. On
''' load, two links get the first day of the current and the previous month, and clicking one copies
''' that month and year into the controls.
''' </summary>
Public Class panReportMesic

#Region "Gets/Sets"
    Public Property DatumOd() As DateTime
        Get
            ' SelectedIndex + 1 maps index 0 to January; with no selection (-1) the month is 0,
            ' and DateSerial rolls that back to December of the previous year.
            Return DateSerial(CInt(Me.upDownRok.Value), Me.cmbMesic.SelectedIndex + 1, 1)
        End Get
        Set(value As DateTime)
            ' Years below the up-down minimum, such as year 1 from DateTime.MinValue, fall back to
            ' the current year.
            If value.Year < Me.upDownRok.Minimum Then
                Me.upDownRok.Value = Today.Year
            Else
                Me.upDownRok.Value = value.Year
            End If
            Me.cmbMesic.SelectedIndex = value.Month - 1
        End Set
    End Property
    Public Property DatumDo() As DateTime
        Get
            Dim dtmPrvniMesic As DateTime = DatumOd()
            ' Day 0 rolls back to the last day of the month before, so for March 2024
            ' DateSerial(2024, 4, 0) gives 31 March; for December, month 13 first rolls into
            ' January of the next year.
            Return DateSerial(Year(dtmPrvniMesic), Month(dtmPrvniMesic) + 1, 0)
        End Get
        Set(value As DateTime)
            If value.Year < Me.upDownRok.Minimum Then
                Me.upDownRok.Value = Today.Year
            Else
                Me.upDownRok.Value = value.Year
            End If
            Me.cmbMesic.SelectedIndex = value.Month - 1
        End Set
    End Property
#End Region

#Region "Events"
    Private Sub panReportMesic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Const strMasq As String = "{0:MMMM} {0:yyyy}"
        Dim dtmAktualni As Date = Prvniho(Now())
        ' Starting from the first of the month avoids day overflow, so 1 January 2025 becomes 1
        ' December 2024.
        Dim dtmPredchozi As Date = DateAdd(DateInterval.Month, -1, dtmAktualni)
        Me.lnk1MesicAktualni.Tag = dtmAktualni
        Me.lnk1MesicAktualni.Text = String.Format(strMasq, dtmAktualni)
        Me.lnk1MesicPredchozi.Tag = dtmPredchozi
        Me.lnk1MesicPredchozi.Text = String.Format(strMasq, dtmPredchozi)
    End Sub
    Private Sub lnk1MesicAktualni_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk1MesicAktualni.LinkClicked
        ' The Tag holds the Date stored on load, and CDate converts it back from Object.
        Dim dtmAktualni As Date = CDate(Me.lnk1MesicAktualni.Tag)
        Me.cmbMesic.SelectedIndex = dtmAktualni.Month - 1
        Me.upDownRok.Value = dtmAktualni.Year
    End Sub
    Private Sub lnk1MesicPredchozi_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnk1MesicPredchozi.LinkClicked
        Dim dtmPredchozi As Date = CDate(Me.lnk1MesicPredchozi.Tag)
        Me.cmbMesic.SelectedIndex = dtmPredchozi.Month - 1
        Me.upDownRok.Value = dtmPredchozi.Year
    End Sub
#End Region

End Class
