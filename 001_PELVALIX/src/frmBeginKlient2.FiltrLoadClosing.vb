' A grid list form that keeps a filter object for each agenda. Setting Filtr reloads the saved
' grid layout and find text, then picks the filter in this order: the passed value, else one
' restored from XML under an agenda key, else a new default. For agendas with a district or
' cashbox restriction, it forces the filter's prefix to match the user's rights. It then stores
' the filter, reloads the data if the form is visible and shows the filter text in a label.
' Activated reapplies the current filter through the setter and passes the focused row to a
' background thread under a lock. Deactivate saves the grid layout, and FormClosing writes the
' filter back to XML, saves user settings, checks open documents and stops the worker threads.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraPrinting

Imports System.Data.Linq

Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid

Partial Public Class frmBeginKlient2
    Inherits System.Windows.Forms.Form

    ' *****************************************************************************************************************
    ' *  Třída obsluhující rozhraní tabulek se seznamem položek
    ' *****************************************************************************************************************


    Public Property Filtr() As ObecnyFiltr
        Set(value As ObecnyFiltr)
            ' Element 0 holds the saved grid layout as bytes and element 1 holds the find-panel
            ' text. Both go into fields that LoadLayout reads later. They are re-read on every set
            ' of Filtr, including the Filtr = Filtr in Activated.
            Dim konfigurace As Object() = LoadDBConfigGridy(Agenda)
            myKonfiguraceGridu = CType(konfigurace(0), Byte())
            myFiltr = CStr(konfigurace(1))


            ' When this returns an empty string, every district check below is skipped. Otherwise
            ' its length is how many leading characters of a filter's Okrsek are compared against
            ' it.
            Dim druhPraceOkrsku = PravaNaOkrsek("", False)
            Dim delkaDruhPraceOkrsku As Integer = druhPraceOkrsku.Length

            ' Works like the district prefix above, but is checked against DruhPokladny by the two
            ' cashbox agendas. It uses myContext, so the Load handler must have created the
            ' context first.
            Dim druhPokladny = PravaNaPokladnu(myContext, "", False)
            Dim delkaDruhPokladny As Integer = druhPokladny.Length

            ' Agendas with their own filter class share one fallback: keep a passed value, else
            ' restore it from XML under the agenda's key, else create a default. Agendas set to
            ' Nothing have no filter. Agendas with an empty Case, and any agenda not listed, keep
            ' the passed value as it is, even Nothing.
            Select Case Agenda
                Case TypAgendy.Zavislost
                    If value Is Nothing Then value = ObjectFromXML(GetType(ZavislostFiltr), "zavislostfiltr")
                    If value Is Nothing Then value = New ZavislostFiltr()
                Case TypAgendy.IPP
                    If value Is Nothing Then value = ObjectFromXML(GetType(IPPFiltr), "ippfiltr")
                    If value Is Nothing Then value = New IPPFiltr()
                Case TypAgendy.Pracovnici
                    If value Is Nothing Then value = ObjectFromXML(GetType(PracovnikFiltr), "pracovnicifiltr")
                    If value Is Nothing Then value = New PracovnikFiltr()
                Case TypAgendy.Smeny
                    If value Is Nothing Then value = ObjectFromXML(GetType(OdpracFiltr), "Odpracfiltr")
                    If value Is Nothing Then value = New OdpracFiltr()
                    ' The flag is set only while the filter's month is pushed into ctlMesic and is
                    ' cleared straight after. Every agenda that syncs a date control uses this
                    ' same bracket.
                    pouzitFiltrDialog = True
                    ctlMesic.Obdobi = CType(value, OdpracFiltr).Mesic
                    pouzitFiltrDialog = False
                Case TypAgendy.PlanKlienti
                    If value Is Nothing Then value = ObjectFromXML(GetType(PlanKlientiFiltr), "PlanKlienti")
                    If value Is Nothing Then value = New PlanKlientiFiltr()
                    pouzitFiltrDialog = True
                    ctlDatum.Datum = CType(value, PlanKlientiFiltr).DatumOd
                    pouzitFiltrDialog = False
                Case TypAgendy.Dokumenty
                    If value Is Nothing Then value = ObjectFromXML(GetType(DokumentyFiltr), "dokumentyfiltr")
                    If value Is Nothing Then value = New DokumentyFiltr()
                Case TypAgendy.Tankovani
                    If value Is Nothing Then value = ObjectFromXML(GetType(TankovaniFiltr), "tankovanifiltr")
                    If value Is Nothing Then value = New TankovaniFiltr()
                Case TypAgendy.Zapujcky
                    If value Is Nothing Then value = ObjectFromXML(GetType(ZapujckaFiltr), "zapujckyfiltr")
                    If value Is Nothing Then value = New ZapujckaFiltr()
                Case TypAgendy.Vydejky
                    If value Is Nothing Then value = ObjectFromXML(GetType(VydejkaFiltr), "vydejkyfiltr")
                    If value Is Nothing Then value = New VydejkaFiltr()
                Case TypAgendy.Prijemky
                    If value Is Nothing Then value = ObjectFromXML(GetType(PrijemkaFiltr), "prijemkyfiltr")
                    If value Is Nothing Then value = New PrijemkaFiltr()
                Case TypAgendy.KSS
                    If value Is Nothing Then value = ObjectFromXML(GetType(KSSFiltr), "kssfiltr")
                    If value Is Nothing Then value = New KSSFiltr()
                Case TypAgendy.VzdelavaciAktivita
                    If value Is Nothing Then value = ObjectFromXML(GetType(VzdelavaniFiltr), "vzdelavanifiltr")
                    If value Is Nothing Then value = New VzdelavaniFiltr()
                Case TypAgendy.Stiznosti
                    If value Is Nothing Then value = ObjectFromXML(GetType(StiznostFiltr), "stiznostifiltr")
                    If value Is Nothing Then value = New StiznostFiltr()
                Case TypAgendy.HistoriePrihlaseni
                    If value Is Nothing Then value = ObjectFromXML(GetType(HistoriePrihlaseniFiltr), "historieprihlasenifiltr")
                    If value Is Nothing Then value = New HistoriePrihlaseniFiltr()
                Case TypAgendy.HistorieZaznamu
                    If value Is Nothing Then value = ObjectFromXML(GetType(ZaznamyFiltr), "zaznamyfiltr")
                    If value Is Nothing Then value = New ZaznamyFiltr()
                Case TypAgendy.HistorieTisku
                    If value Is Nothing Then value = ObjectFromXML(GetType(ZaznamyFiltr), "historietiskufiltr")
                    If value Is Nothing Then value = New ZaznamyFiltr()
                Case TypAgendy.TestySobestacnosti
                    If value Is Nothing Then value = ObjectFromXML(GetType(TestSobestacnostFiltr), "testsobestacnostfiltr")
                    If value Is Nothing Then value = New TestSobestacnostFiltr()
                Case TypAgendy.Smlouvy
                    If value Is Nothing Then value = ObjectFromXML(GetType(SmlouvaFiltr), "smlouvafiltr")
                    If value Is Nothing Then value = New SmlouvaFiltr()
                    ' District rule: a filter whose Okrsek does not start with the user's prefix
                    ' is replaced by the prefix, and an empty one is filled with it. Example with
                    ' prefix "02": "0215" is kept, "03" becomes "02" and "" becomes "02".
                    If Not druhPraceOkrsku = "" Then
                        If CType(value, SmlouvaFiltr).Okrsek.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, SmlouvaFiltr).Okrsek, delkaDruhPraceOkrsku) = druhPraceOkrsku Then
                                CType(value, SmlouvaFiltr).Okrsek = druhPraceOkrsku
                            End If
                        Else
                            CType(value, SmlouvaFiltr).Okrsek = druhPraceOkrsku
                        End If
                    End If
                ' Uses the same district rule as Smlouvy, applied to the Okrsek of UkonyFiltr.
                Case TypAgendy.UkonySmlouvy
                    If value Is Nothing Then value = ObjectFromXML(GetType(UkonyFiltr), "ukonysmlouvyfiltr")
                    If value Is Nothing Then value = New UkonyFiltr()
                    If Not druhPraceOkrsku = "" Then
                        If CType(value, UkonyFiltr).Okrsek.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, UkonyFiltr).Okrsek, delkaDruhPraceOkrsku) = druhPraceOkrsku Then
                                CType(value, UkonyFiltr).Okrsek = druhPraceOkrsku
                            End If
                        Else
                            CType(value, UkonyFiltr).Okrsek = druhPraceOkrsku
                        End If
                    End If
                ' Klienti and Kontakty share one filter class and one XML key, so they restore and
                ' save the same stored filter.
                Case TypAgendy.Klienti, TypAgendy.Kontakty
                    If value Is Nothing Then value = ObjectFromXML(GetType(KlientFiltr), "klientfiltr")
                    If value Is Nothing Then value = New KlientFiltr()
                    ' An Okrsek longer than 500 characters is reset to empty first. If the user is
                    ' restricted, the rule below then sets it to the prefix.
                    If CType(value, KlientFiltr).Okrsek.Length > 500 Then CType(value, KlientFiltr).Okrsek = ""
                    If Not druhPraceOkrsku = "" Then
                        If CType(value, KlientFiltr).Okrsek.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, KlientFiltr).Okrsek, delkaDruhPraceOkrsku) = druhPraceOkrsku Then
                                CType(value, KlientFiltr).Okrsek = druhPraceOkrsku
                            End If
                        Else
                            CType(value, KlientFiltr).Okrsek = druhPraceOkrsku
                        End If
                    End If
                Case TypAgendy.KnihaDPS
                    If value Is Nothing Then value = ObjectFromXML(GetType(KnihaDPSFiltr), "knihadpsfiltr")
                    If value Is Nothing Then value = New KnihaDPSFiltr()
                ' Uses the same district rule as above, applied to KontrolaFiltr.
                Case TypAgendy.Kontroly
                    If value Is Nothing Then value = ObjectFromXML(GetType(KontrolaFiltr), "kontrolafiltr")
                    If value Is Nothing Then value = New KontrolaFiltr()
                    If Not druhPraceOkrsku = "" Then
                        If CType(value, KontrolaFiltr).Okrsek.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, KontrolaFiltr).Okrsek, delkaDruhPraceOkrsku) = druhPraceOkrsku Then
                                CType(value, KontrolaFiltr).Okrsek = druhPraceOkrsku
                            End If
                        Else
                            CType(value, KontrolaFiltr).Okrsek = druhPraceOkrsku
                        End If
                    End If
                Case TypAgendy.Trasy
                    ' Trasy and the following agendas set value to Nothing, so _filtr becomes
                    ' Nothing and the label is cleared. Whatever the caller passed is dropped.
                    value = Nothing
                Case TypAgendy.Ukony
                    If value Is Nothing Then value = ObjectFromXML(GetType(UkonFiltr), "ukonfiltr")
                    If value Is Nothing Then value = New UkonFiltr()
                Case TypAgendy.SmenyZamek
                    value = Nothing
                Case TypAgendy.Setreni
                    value = Nothing
                Case TypAgendy.CiloveSkupiny
                    value = Nothing
                Case TypAgendy.Zamky
                    value = Nothing
                Case TypAgendy.ZamkyKlienti
                    value = Nothing
                Case TypAgendy.Obedy
                    If value Is Nothing Then value = ObjectFromXML(GetType(ObedFiltr), "obedfiltr")
                    If value Is Nothing Then value = New ObedFiltr()
                    ' Obedy applies the district rule first and only then copies its month into
                    ' ctlMesic, so the control shows the filter after enforcement.
                    If Not druhPraceOkrsku = "" Then
                        If CType(value, ObedFiltr).Okrsek.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, ObedFiltr).Okrsek, delkaDruhPraceOkrsku) = druhPraceOkrsku Then
                                CType(value, ObedFiltr).Okrsek = druhPraceOkrsku
                            End If
                        Else
                            CType(value, ObedFiltr).Okrsek = druhPraceOkrsku
                        End If
                    End If
                    pouzitFiltrDialog = True
                    ctlMesic.Obdobi = CType(value, ObedFiltr).Mesic
                    pouzitFiltrDialog = False
                Case TypAgendy.Pece2023
                    If value Is Nothing Then value = ObjectFromXML(GetType(PeceFiltr), "pecefiltr")
                    If value Is Nothing Then value = New PeceFiltr()
                    ' Pece2023 uses the same 500-character reset and district rule as Klienti
                    ' before syncing its month.
                    If CType(value, PeceFiltr).Okrsek.Length > 500 Then CType(value, PeceFiltr).Okrsek = ""
                    If Not druhPraceOkrsku = "" Then
                        If CType(value, PeceFiltr).Okrsek.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, PeceFiltr).Okrsek, delkaDruhPraceOkrsku) = druhPraceOkrsku Then
                                CType(value, PeceFiltr).Okrsek = druhPraceOkrsku
                            End If
                        Else
                            CType(value, PeceFiltr).Okrsek = druhPraceOkrsku
                        End If
                    End If
                    pouzitFiltrDialog = True
                    ctlMesic.Obdobi = CType(value, PeceFiltr).Mesic
                    pouzitFiltrDialog = False
                Case TypAgendy.Pokladna_VsichniKlienti
                    If value Is Nothing Then value = ObjectFromXML(GetType(PokladnaFiltr), "pokladnafiltr")
                    If value Is Nothing Then value = New PokladnaFiltr()
                    ' Cashbox rule: DruhPokladny is checked the same way as Okrsek. Example with
                    ' right "P1": "P1X" is kept, while "P2" or "" becomes "P1".
                    If Not druhPokladny = "" Then
                        If CType(value, PokladnaFiltr).DruhPokladny.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, PokladnaFiltr).DruhPokladny, delkaDruhPokladny) = druhPokladny Then
                                CType(value, PokladnaFiltr).DruhPokladny = druhPokladny
                            End If
                        Else
                            CType(value, PokladnaFiltr).DruhPokladny = druhPokladny
                        End If
                    End If
                    pouzitFiltrDialog = True
                    ctlMesic.Obdobi = CType(value, PokladnaFiltr).Mesic
                    pouzitFiltrDialog = False
                Case TypAgendy.Pokladna_JedenKlient
                    If value Is Nothing Then value = ObjectFromXML(GetType(PokladnaFiltrJedenKlient), "pokladnafiltrjedenklient")
                    If value Is Nothing Then value = New PokladnaFiltrJedenKlient()
                    ' The single-client cashbox enforces the same DruhPokladny rule but has no
                    ' month control to sync.
                    If Not druhPokladny = "" Then
                        If CType(value, PokladnaFiltrJedenKlient).DruhPokladny.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, PokladnaFiltrJedenKlient).DruhPokladny, delkaDruhPokladny) = druhPokladny Then
                                CType(value, PokladnaFiltrJedenKlient).DruhPokladny = druhPokladny
                            End If
                        Else
                            CType(value, PokladnaFiltrJedenKlient).DruhPokladny = druhPokladny
                        End If
                    End If
                ' All four payment modes use PlatbaFiltr under the key "platbafiltr", so they
                ' share one stored filter.
                Case TypAgendy.Platba_Klasicky, TypAgendy.Platba_Spojeny, TypAgendy.Platba_Spojeny_Dopredu, TypAgendy.Platba_Spojeny_Dopredu_Vratka
                    If value Is Nothing Then value = ObjectFromXML(GetType(PlatbaFiltr), "platbafiltr")
                    If value Is Nothing Then value = New PlatbaFiltr()
                    ' Uses the same 500-character reset and district rule as the client filter,
                    ' then syncs the payment month into ctlMesic.
                    If CType(value, PlatbaFiltr).Okrsek.Length > 500 Then CType(value, PlatbaFiltr).Okrsek = ""
                    If Not druhPraceOkrsku = "" Then
                        If CType(value, PlatbaFiltr).Okrsek.Length > 0 Then
                            If Not Microsoft.VisualBasic.Left(CType(value, PlatbaFiltr).Okrsek, delkaDruhPraceOkrsku) = druhPraceOkrsku Then
                                CType(value, PlatbaFiltr).Okrsek = druhPraceOkrsku
                            End If
                        Else
                            CType(value, PlatbaFiltr).Okrsek = druhPraceOkrsku
                        End If
                    End If
                    pouzitFiltrDialog = True
                    ctlMesic.Obdobi = CType(value, PlatbaFiltr).Mesic
                    pouzitFiltrDialog = False


                ' These agendas do not change value. The caller's filter, or Nothing, is stored
                ' unchanged.
                Case TypAgendy.KontrolyTexty
                Case TypAgendy.KontrolyDokumenty
                Case TypAgendy.Pece
                Case TypAgendy.ZamkyKontroly
                Case TypAgendy.ZamkyIPP
                Case TypAgendy.Klienti_Smlouvy
                Case TypAgendy.Klienti_Zavislost
                Case TypAgendy.Klienti_Kontrola
                Case TypAgendy.Klienti_Kontakty
                Case TypAgendy.Klienti_IPP
                Case TypAgendy.Klienti_Udalosti
                Case TypAgendy.Klienti_Dokumenty
                Case TypAgendy.Klienti_Zapujcky
                Case TypAgendy.Klienti_Zamky
                Case TypAgendy.Pracovnici_Dokumenty
                Case TypAgendy.Pracovnici_Udalosti
                Case TypAgendy.Civilisti
                Case TypAgendy.Cisobeda
                Case TypAgendy.PolozkySkladu
                Case TypAgendy.Sklady

                Case TypAgendy.UkonyMimoEvid
            End Select

            ' The filter is stored before Natazeni runs, so the reload can read the filter that
            ' was just enforced.
            _filtr = value

            ' The data is loaded only when the form is visible. A set made before the form is
            ' shown only stores the filter, and the Filtr = Filtr in Activated performs the actual
            ' load.
            If Me.Visible Then Natazeni()


            ' The label shows the filter's ToString text. A Nothing filter leaves the label empty.
            If value IsNot Nothing Then
                lblFiltr.Text = value.toString
            Else
                lblFiltr.Text = ""
            End If

        End Set
        Get
            Return _filtr
        End Get
    End Property


    Private Sub frmTabulka_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The data context and DB config are created first, because the Filtr setter and the
        ' cashbox rights query use myContext.
        myContext = GetContext(False)
        myConfig = LoadDBConfig(myContext)
        myuserSettings = clsKonfiguraceUser.GetSingleton

        ' IsInitializing is set only after GUI and variables are loaded. Activated and Shown later
        ' set it back to False.
        LoadGUIAndVariables()

        IsInitializing = True

        ' Restores the cashbox sort choice that FormClosing stored in the user settings.
        If Me.Agenda = TypAgendy.Pokladna_VsichniKlienti Then cmbRaditPokladnu.SelectedIndex = myuserSettings.cmbPokladnaRazeni
        ' UkonyMimoEvid is the only agenda that is not docked into frmStart as an MDI child.
        If Not Me.Agenda = TypAgendy.UkonyMimoEvid Then Me.MdiParent = frmStart


        Roztahni(Me)

        InfoPanelStart()

    End Sub

    Private Sub frmTabulka_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        IsInitializing = False
        ' Assigning the property to itself reruns the setter. It re-reads the grid config,
        ' re-enforces the district and cashbox prefixes and reloads the data if the form is
        ' visible. If _filtr is Nothing, agendas with a filter class fall back to XML or a default
        ' here.
        Filtr = Filtr
        grdTabulkaView.OptionsView.EnableAppearanceEvenRow = True

        Dim mameID As Integer
        Dim nazev As String

        ' The focused row's ID and name are read first, outside the lock, so the UI calls do not
        ' hold it.
        mameID = GetFocusedRowID(grdTabulkaView, "ID")
        nazev = GetFocusedRowNazev()

        ' All four shared fields are written under myLock, so the background thread reads the
        ' cache-clear request and the selected row together as one consistent set.
        SyncLock myLock
            threadVycistitCache = True
            threadMameNoveID = True
            threadVybraneID = mameID
            threadVybranyNazev = nazev
        End SyncLock

    End Sub

    Private Sub frmTabulka2_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' When the form is first shown, the first row is selected and the grid gets focus. The
        ' filter panel is reset to its default display mode.
        grdTabulkaView.MoveFirst()
        grdTabulkaView.Focus()
        grdTabulkaView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Default

        IsInitializing = False

    End Sub

    Private Sub LoadLayout()
        ' The stream stays Nothing when no layout bytes were loaded, which skips the restore
        ' below.
        Dim ms As System.IO.MemoryStream = Nothing
        If Not myKonfiguraceGridu Is Nothing Then ms = New System.IO.MemoryStream(myKonfiguraceGridu)

        ' A non-empty stored find text is applied and the find panel opened. Otherwise any find
        ' text is cleared and the panel is hidden.
        If Not String.IsNullOrEmpty(myFiltr) Then
            grdTabulkaView.ApplyFindFilter(myFiltr)
            grdTabulkaView.ShowFindPanel()
        Else
            grdTabulkaView.ApplyFindFilter("")
            grdTabulkaView.HideFindPanel()
        End If

        If Not ms Is Nothing Then
            ' The saved layout is restored after the find filter is set, and the stream is closed
            ' once it has been read.
            grdTabulkaView.RestoreLayoutFromStream(ms)
            ms.Close()
        End If

        ' Odd-row appearance is switched on after the restore, so it stays on even if the restored
        ' layout set it otherwise.
        grdTabulkaView.OptionsView.EnableAppearanceOddRow = True
    End Sub

    Private Sub frmTabulka2_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' The grid layout is saved to the database each time the form loses activation, not only
        ' when it closes.
        UlozLayoutDB()
    End Sub

    Private Sub frmTabulka_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Each agenda with a filter writes it under its key so the setter can restore it next
        ' time. Agendas with no filter write nothing.
        Select Case Agenda
            Case TypAgendy.Zavislost
                ObjectToXML(Filtr, "zavislostfiltr")
            Case TypAgendy.IPP
                ObjectToXML(Filtr, "ippfiltr")
            Case TypAgendy.Pracovnici

                ObjectToXML(Filtr, "pracovnicifiltr")

            Case TypAgendy.Smeny

                ObjectToXML(Filtr, "odpracfiltr")

            Case TypAgendy.PlanKlienti

                ObjectToXML(Filtr, "PlanKlienti")

            Case TypAgendy.Dokumenty

                ObjectToXML(Filtr, "dokumentyfiltr")

            Case TypAgendy.Tankovani

                ObjectToXML(Filtr, "tankovanifiltr")

            Case TypAgendy.Zapujcky

                ObjectToXML(Filtr, "zapujckyfiltr")

            Case TypAgendy.Vydejky

                ObjectToXML(Filtr, "vydejkyfiltr")

            Case TypAgendy.Prijemky

                ObjectToXML(Filtr, "prijemkyfiltr")

            Case TypAgendy.KSS

                ObjectToXML(Filtr, "kssfiltr")

            Case TypAgendy.VzdelavaciAktivita

                ObjectToXML(Filtr, "vzdelavanifiltr")

            Case TypAgendy.Stiznosti

                ObjectToXML(Filtr, "stiznostifiltr")

            Case TypAgendy.HistoriePrihlaseni

                ObjectToXML(Filtr, "historieprihlasenifiltr")

            Case TypAgendy.TestySobestacnosti

                ObjectToXML(Filtr, "testsobestacnostfiltr")

            Case TypAgendy.Ukony

                ObjectToXML(Filtr, "ukonfiltr")

            Case TypAgendy.Smlouvy

                ObjectToXML(Filtr, "smlouvafiltr")

            Case TypAgendy.UkonySmlouvy

                ObjectToXML(Filtr, "ukonysmlouvyfiltr")

            Case TypAgendy.Klienti, TypAgendy.Kontakty

                ObjectToXML(Filtr, "klientfiltr")

            Case TypAgendy.KnihaDPS

                ObjectToXML(Filtr, "knihaDPSfiltr")

            Case TypAgendy.Kontroly

                ObjectToXML(Filtr, "kontrolafiltr")

            Case TypAgendy.Obedy

                ObjectToXML(Filtr, "obedfiltr")
            Case TypAgendy.Pece2023

                ObjectToXML(Filtr, "pecefiltr")

            Case TypAgendy.Platba_Klasicky

                ObjectToXML(Filtr, "platbafiltr")

            Case TypAgendy.Platba_Spojeny

                ObjectToXML(Filtr, "platbafiltr")

            Case TypAgendy.Platba_Spojeny_Dopredu

                ObjectToXML(Filtr, "platbafiltr")

            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka

                ObjectToXML(Filtr, "platbafiltr")

            Case TypAgendy.Pokladna_JedenKlient

                ObjectToXML(Filtr, "pokladnafiltrjedenklient")

            Case TypAgendy.Pokladna_VsichniKlienti

                ObjectToXML(Filtr, "pokladnafiltr")
                ' The sort selection is copied into the user settings before the Save call below
                ' writes them.
                myuserSettings.cmbPokladnaRazeni = cmbRaditPokladnu.SelectedIndex

            Case TypAgendy.HistorieZaznamu

                ObjectToXML(Filtr, "zaznamyfiltr")

            Case TypAgendy.HistorieTisku

                ObjectToXML(Filtr, "historietiskufiltr")

            Case TypAgendy.KontrolyTexty

            Case TypAgendy.KontrolyDokumenty

            Case TypAgendy.Trasy

            Case TypAgendy.Setreni

            Case TypAgendy.Pece

            Case TypAgendy.SmenyZamek

            Case TypAgendy.CiloveSkupiny

            Case TypAgendy.Zamky

            Case TypAgendy.ZamkyKlienti

            Case TypAgendy.ZamkyKontroly

            Case TypAgendy.ZamkyIPP

            Case TypAgendy.Klienti_Smlouvy

            Case TypAgendy.Klienti_Zavislost

            Case TypAgendy.Klienti_Kontrola

            Case TypAgendy.Klienti_Kontakty

            Case TypAgendy.Klienti_IPP

            Case TypAgendy.Klienti_Udalosti

            Case TypAgendy.Klienti_Dokumenty

            Case TypAgendy.Klienti_Zapujcky

            Case TypAgendy.Klienti_Zamky

            Case TypAgendy.Pracovnici_Dokumenty

            Case TypAgendy.Pracovnici_Udalosti

            Case TypAgendy.Civilisti

            Case TypAgendy.Cisobeda

            Case TypAgendy.PolozkySkladu

            Case TypAgendy.Sklady

            Case TypAgendy.UkonyMimoEvid


        End Select

        ' A failure to save the settings does not stop the form from closing. The error message is
        ' shown only when IsIDE returns True.
        Try
            myuserSettings.Save()

        Catch ex As Exception
            If IsIDE() Then ChyboveHlaseni(ex.Message)

        End Try

        ' Each document helper that exists gets a final KontrolaDokumentu call before the form
        ' goes away.
        If Not dokumentKlient Is Nothing Then dokumentKlient.KontrolaDokumentu()
        If Not dokumentPracovnik Is Nothing Then dokumentPracovnik.KontrolaDokumentu()
        If Not dokumentKnihaDPS Is Nothing Then dokumentKnihaDPS.KontrolaDokumentu()
        If Not dokumentKontrola Is Nothing Then dokumentKontrola.KontrolaDokumentu()
        If Not dokumentUdalosti Is Nothing Then dokumentUdalosti.KontrolaDokumentu()

        InfoPanelEnd()

        ' The background threads are stopped last, after the filters, settings and documents have
        ' been handled.
        StopThreadPece80Hodin()

        StopThreadPeceZamek()


    End Sub


End Class
