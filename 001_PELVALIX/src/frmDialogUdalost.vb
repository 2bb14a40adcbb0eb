''' <summary>
''' Shows one alert in a dialog, binding it to bsData for the form's controls and picking an icon by
''' its severity when loading.
''' </summary>
Public Class frmDialogUdalost

    Private tatoEntita As SpMsgAlertResult

    Public Sub New(ByVal alert As SpMsgAlertResult)
        InitializeComponent()
        tatoEntita = alert
        bsData.DataSource = tatoEntita
    End Sub

    Private Sub frmDialogUdalost_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The resource name is "exclamation" plus the severity value, so severity 2 looks up
        ' "exclamation2"; if there is no such resource, the default image stays.
        Dim _image As Image = My.Resources.ResourceManager.GetObject("exclamation" & tatoEntita.ZAVAZNOST.Value)
        If _image IsNot Nothing Then
            Me.picObrazek.Image = _image
        End If
    End Sub

    Private Sub btnNapoveda_Click(sender As System.Object, e As System.EventArgs) Handles btnNapoveda.Click
        Call mod9.Napoveda("Udalosti")
    End Sub


End Class
