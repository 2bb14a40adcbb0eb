''' <summary>
''' Event filter dialog: on load it clears the name, then fills the status, involvement and two
''' group combo boxes, passing each to mod9.PripojCombo with bsFiltr and a property name, before
''' pointing bsFiltr at Filtr.
''' </summary>
Public Class frmUdalostiFiltr

    ''' <summary>
    ''' The caller must set this before the form loads, because the Load handler reads it directly.
    ''' </summary>
    Public Filtr As UdalostiFiltr
    Dim isInitializing As Boolean
    Dim myContext As DDataContext = Nothing

    Private Sub KlientFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Filtr.Nazev = ""

        myContext = mod9.GetContext(True)

        Call mod9.PripojCombo(cmbStatus, modul.CreateMsgStatusDictionary(), "key", "value", bsFiltr, "Status")

        Dim myInvolve As New Dictionary(Of String, String)
        ' The empty key is the "all" choice, so the involvement filter can be left unrestricted.
        myInvolve.Add("", "Všech")
        myInvolve.Add("KLIENT", "Klientů")
        myInvolve.Add("PRACOVNIK", "Pracovníků")

        Call mod9.PripojCombo(cmbInvolve, myInvolve, "key", "value", bsFiltr, "Involve")
        Call mod9.PripojCombo(cmbSkupina1, myContext.VwMsgUdalostiSkupina1s, "SKUPINA1", "SKUPINA1", bsFiltr, "SKUPINA1")
        Call mod9.PripojCombo(cmbSkupina2, myContext.VwMsgUdalostiSkupina2s, "SKUPINA2", "SKUPINA2", bsFiltr, "SKUPINA2")

        bsFiltr.DataSource = Filtr
    End Sub

    Private Sub VypnoutFiltr(sender As Object, e As EventArgs) Handles cmdVypnoutFiltr.Click
        Filtr.clear()
    End Sub

End Class
