Imports DevExpress.XtraScheduler, DevExpress.XtraScheduler.Forms, DevExpress.Utils

Public Class frmNotifikace

#Region "Constructor"
    ''' <summary>
    ''' Hands the storage to the base form and makes this form an MDI child of frmStart.
    ''' </summary>
    Public Sub New(ByVal storage As SchedulerStorage)
        MyBase.New(storage)
        MdiParent = My.Forms.frmStart
    End Sub
#End Region

    Private messenger As New Messenger

    ''' <summary>
    ''' Beeps when the form appears; any audio failure is caught and ignored so the form still
    ''' shows.
    ''' </summary>
    Private Sub frmNotifikace_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
        Catch ex As Exception

        End Try
    End Sub

#Region "Overrides"
    ''' <summary>
    ''' Allows editing of every appointment, so EditAppointment runs for each one.
    ''' </summary>
    Protected Overrides Function CanEditAppointment(ByVal apt As Appointment) As Boolean
        Return True
    End Function
    Protected Overrides Sub EditAppointment(ByVal apt As Appointment)

        Dim udalostID As Integer = CInt(apt.CustomFields.Item("ID"))
        Dim odberID As Integer = CInt(apt.CustomFields.Item("ODBER_ID"))

        Dim fUdalost As New frmUdalostUser
        fUdalost.ID = udalostID
        fUdalost.Show()

        ' Runs after the detail form is shown, passing the appointment's ODBER_ID with True.
        messenger.OdberPrecteno(odberID, True)
    End Sub
#End Region

End Class
