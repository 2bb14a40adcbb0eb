' Builds the client filter form by filling each combo and lookup editor with choices when the form
' loads, and ties each one to a named member of the filter through bsFiltr. Choices come from
' fixed lists or from distinct database values. The binding source first holds the KlientFiltr
' type so bindings can be set up without an instance, and gets the shared Filtr object only at the
' end.
Imports System.Data.Linq
Imports DevExpress.XtraEditors

Public Class frmKlientFiltr
    ''' <summary>
    ''' Stays True until InitializeComponent has finished, which separates designer setup from later
    ''' changes.
    ''' </summary>
    Private isInitializing As Boolean = True

    Public Sub New()
        InitializeComponent()
        isInitializing = False
    End Sub

    Private Sub KlientFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        myContext = GetContext(False)
        ' Clears the name criterion on every load, while other Filtr values stay as they were.
        Filtr.Nazev = ""

        bsFiltr.DataSource = GetType(KlientFiltr)
        ' Keys 0 to 2 are passed as the "key" member and the texts as "value", bound to the
        ' "status" member.
        Dim statusy As New Dictionary(Of Integer, String) _
        From {{0, "S platnou smlouvou"}, {1, "Bez platné smlouvy"}, {2, "Všichni klienti"}}
        PripojCombo(cmbStatus, statusy, "key", "value", bsFiltr, "status")
        PripojComboText(cmbOkrsek, VsechnyOkrsky, "nazev", bsFiltr, "okrsek")

        '8.12.2015 - smazat uzivatel a nahradit donatorem
        PripojComboText(cmbDonator, VsichniDonatori, "nazev", bsFiltr, "donator")

        PripojSearchLookUpEditTextRIP(cmbKlicovy2, VsechnyPecovatelkyList, bsFiltr, "PracovníK", "klicovy", True, False, False)
        PripojSearchLookUpEditTextRIP(cmbPecovatelka2, VsechnyPecovatelkyList, bsFiltr, "PracovníK", "pecovatelka", True, False, False)
        PripojComboText(cmbTrasa, VsechnyTrasy, "nazev", bsFiltr, "trasavs")
        PripojComboText(cmbDPS, VsechnaDPS, "nazev", bsFiltr, "dps")
        ' Offers each non-null street once, sorted, so null rows add no blank entry. The same
        ' pattern follows for PSC, city and doctor.
        PripojComboText(cmbUlice,
                        (From klient In myContext.KLIENTs
                         Where klient.ULICE IsNot Nothing
                         Select klient.ULICE).Distinct.OrderBy(Function(hodnota) hodnota), "item", bsFiltr, "ulice")
        PripojComboText(cmbPSC,
                            (From klient In myContext.KLIENTs
                             Where klient.PSC IsNot Nothing
                             Select klient.PSC).Distinct.OrderBy(Function(hodnota) hodnota), "item", bsFiltr, "psc")
        PripojComboText(cmbMesto,
                            (From klient In myContext.KLIENTs
                             Where klient.MESTO IsNot Nothing
                             Select klient.MESTO).Distinct.OrderBy(Function(hodnota) hodnota), "item", bsFiltr, "mesto")
        PripojComboText(cmbLekar,
                            (From klient In myContext.KLIENTs
                             Where klient.LEKAR IsNot Nothing
                             Select klient.LEKAR).Distinct.OrderBy(Function(hodnota) hodnota), "item", bsFiltr, "lekar")
        PripojComboText(cmbKlic, VsechnyKlice, "NAZEV", bsFiltr, "klic")
        ' This ordered list of action names is queried twice, once for "ukon" and once for
        ' "pouzeukon", and is not made distinct.
        PripojComboText(cmbUkon,
                            (From ukon In myContext.UKONs
                             Where ukon.NAZEV IsNot Nothing
                             Order By ukon.NAZEV
                             Select ukon.NAZEV), "NAZEV", bsFiltr, "ukon")

        PripojComboText(cmbPouzeUkon,
                            (From ukon In myContext.UKONs
                             Where ukon.NAZEV IsNot Nothing
                             Order By ukon.NAZEV
                             Select ukon.NAZEV), "NAZEV", bsFiltr, "pouzeukon")

        PripojComboText(cmbSkupina1, myContext.VwKlientSkupina1s, "SKUPINA1", bsFiltr, "SKUPINA1")
        PripojComboText(cmbSkupina2, myContext.VwKlientSkupina2s, "SKUPINA2", bsFiltr, "SKUPINA2")

        ' Set last, after every binding exists, so all editors switch to the real Filtr object
        ' together.
        bsFiltr.DataSource = Filtr
    End Sub
End Class
