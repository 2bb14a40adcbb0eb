Imports DevExpress.XtraEditors

Public Class frmPeceFiltr
    Public Sub New()
        isInitializing = True
        InitializeComponent()
        isInitializing = False
    End Sub

    Private isInitializing As Boolean
#Disable Warning BC42105 ' Návratová hodnota funkce nebude přístupná, pokud se klíčové slovo Return nijak nepoužije
#Disable Warning BC42105 ' Návratová hodnota funkce nebude přístupná, pokud se klíčové slovo Return nijak nepoužije
    ''' <summary>
    ''' Each picker is filled from its list and bound to one bsFiltr field.
    ''' </summary>
    Private Sub PeceFiltr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
#Enable Warning BC42105 ' Návratová hodnota funkce nebude přístupná, pokud se klíčové slovo Return nijak nepoužije
#Enable Warning BC42105 ' Návratová hodnota funkce nebude přístupná, pokud se klíčové slovo Return nijak nepoužije
        PripojComboText(cmbOkrsek, VsechnyOkrsky, "NAZEV", bsFiltr, "OKRSEK")
        PripojSearchLookUpEditTextRIP(cmbPecovatelka2, VsechnyPecovatelkyList, bsFiltr, "PracovníK", "PECOVATELKA", True, False, False)
        PripojComboText(cmbDonator, VsichniDonatori, "NAZEV", bsFiltr, "DONATOR")
        PripojComboText(cmbUkon, VsechnyUkony, "NAZEV", bsFiltr, "UKON")
        PripojComboText(cmbPlaceni, VsechnyZpusobyPlaceni, "PLACENI1", bsFiltr, "ZPUSOBPLACENI")
        PripojSearchLookUpEdit(cmbKlienti2, KlientiCache.GetList(), bsFiltr, "KLIENT", True, False, False, False)
        ' The designer gives bsFiltr only the PeceFiltr type as a schema; assigning the shared
        ' Filtr instance here, after every control is bound, makes the controls read and write
        ' that object.
        bsFiltr.DataSource = Filtr 'pokud by to tu nebylo, tak se mnou ve filtru nelze nic hýbat!
    End Sub
End Class
