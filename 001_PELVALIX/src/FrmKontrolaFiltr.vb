''' <summary>
''' Sets up a filter form for KontrolaFiltr. On load, the binding source is first given the
''' KontrolaFiltr type, so the date panel and the combo and lookup controls can be bound to its
''' property names before any object exists. Only after all bindings are made does the form switch
''' the source to the Filtr object.
''' </summary>
Public Class frmKontrolaFiltr
    ''' <summary>
    ''' Stays True while InitializeComponent runs and becomes False right after it.
    ''' </summary>
    Private isInitializing As Boolean = True

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        isInitializing = False
    End Sub

    Private Sub KontrolaFiltr_Load(sender As Object, e As EventArgs) Handles Me.Load
        myContext = mod9.GetContext(False)

        Me.bsFiltr.DataSource = GetType(KontrolaFiltr)

        Me.FiltrDatumPanel1.Bind(Me.bsFiltr, "DatumOd", "DatumDo")

        ' The keys 0, 1 and 2 are the values stored in the filter's status property.
        Dim statusDict = New Dictionary(Of Integer, String)
        statusDict.Add(0, "S platnou smlouvou")
        statusDict.Add(1, "Bez platné smlouvy")
        statusDict.Add(2, "Všichni klienti")

        PripojCombo(Me.cmbStatus, statusDict, "key", "value", bsFiltr, "status")

        'Okrsek
        PripojComboText(Me.cmbOkrsek, VsechnyOkrsky, "NAZEV", bsFiltr, "okrsek")


        Dim klientiDict = KlientiCache.GetDictionary
        PripojComboText(Me.cmbKlient, klientiDict, "value", bsFiltr, "klient")
        PripojSearchLookUpEditTextRIP(Me.cmbProvedl2, VsechnyPecovatelkyList, bsFiltr, "PracovníK", "provedl", True, False, False)

        'Důležitost
        PripojCombo(cmbDulezitost, CreateKontrolaDulezitostDictionary(True), "key", "value", bsFiltr, "Dulezitost")


        'Skupina 1
        PripojComboText(cmbSkupina1, myContext.VwKontrolySkupina1s, "SKUPINA1", bsFiltr, "SKUPINA1")

        'Skupina 2
        PripojComboText(cmbSkupina2, myContext.VwKontrolySkupina2s, "SKUPINA2", bsFiltr, "SKUPINA2")

        'Přečteno
        Call PripojComboImage(Me.cmbPrecteno, CreatePrectenoNeprectenoDictionary, bsFiltr, "Precteno", CreatePrectenoNeprectenoImageList, True)

        ' Binds the controls to the actual Filtr instance, so the selected values are read from
        ' and written to it.
        Me.bsFiltr.DataSource = Me.Filtr
    End Sub

End Class
