''' <summary>
''' On load, binds bsFiltr first to the OdpracFiltr type, then to the Filtr instance.
''' </summary>
Public Class frmOdpracFiltr
    Private isInitializing As Boolean

    Private Sub frmOdpracFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bsFiltr.DataSource = GetType(OdpracFiltr)
        bsFiltr.DataSource = Filtr
    End Sub
End Class
