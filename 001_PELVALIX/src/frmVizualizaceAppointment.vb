Imports DevExpress.XtraScheduler

''' <summary>
''' Shows one visit of the reader-data visualisation (frmVizualizace, frmVizualizaceKlient): the
''' task, client, worker, groups and the time from the reader. The visits are built from reader data
''' and are not saved back, so the form only shows them; OK closes it.
''' </summary>
Public Class frmVizualizaceAppointment

    Private ReadOnly apt As Appointment

    ''' <summary>
    ''' The visits are plain appointments, so openRecurrenceForm has nothing to open here.
    ''' </summary>
    Public Sub New(control As SchedulerControl, apt As Appointment, openRecurrenceForm As Boolean)
        InitializeComponent()
        Me.apt = apt
    End Sub

    Private Sub frmVizualizaceAppointment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtUkon.Text = String.Format("{0} - {1}", apt.Subject, apt.Description)
        txtKlient.Text = CStr(apt.CustomFields("KlientPRAJM"))
        txtPecovatelka.Text = CStr(apt.CustomFields("PecovatelkaPRAJM"))
        txtSkupina.Text = String.Format("{0} / {1}", apt.CustomFields("Skupina1"), apt.CustomFields("Skupina2"))
        txtCas.Text = String.Format("{0:g} - {1:t}", apt.Start, apt.Start + apt.Duration)
    End Sub

End Class
