''' <summary>
''' Binds bsFiltr to the UkonFiltr held in Filtr, which the caller must set before the form loads,
''' first by type and then by instance; the button calls Filtr.clear().
''' </summary>
Public Class frmUkonFiltr
    Public Filtr As UkonFiltr

    Private Sub KnihaDPSFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bsFiltr.DataSource = GetType(UkonFiltr)
        bsFiltr.DataSource = Filtr
    End Sub
    Private Sub VypnoutFiltr(sender As Object, e As EventArgs) Handles cmdVypnoutFiltr.Click
        Filtr.clear()
    End Sub

End Class
