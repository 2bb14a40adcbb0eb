''' <summary>
''' Edits a caller-supplied TankovaniFiltr through the bsFiltr binding source. The caller must
''' assign Filtr before the form loads, because Load resets its Nazev, and the turn-off button
''' clears it in place.
''' </summary>
Public Class frmTankovaniFiltr
    Public Filtr As TankovaniFiltr
    Private isInitializing As Boolean
    Private myContext As DDataContext = Nothing

    Private Sub KlientFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Filtr.Nazev = ""
        Me.bsFiltr.DataSource = GetType(TankovaniFiltr)
        Me.bsFiltr.DataSource = Filtr
    End Sub

    Private Sub VypnoutFiltr(sender As System.Object, e As System.EventArgs) Handles cmdVypnoutFiltr.Click
        Filtr.clear()
    End Sub

    Private Sub cmdPouzitFiltr_Click(sender As System.Object, e As System.EventArgs) Handles cmdPouzitFiltr.Click

    End Sub
End Class
