Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports DevExpress
Imports DevExpress.Data
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.Nodes.Operations
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports Calendar.Extensions
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Text.RegularExpressions

Partial Public Class frmBeginKlient2
    Inherits Form

    ''' <summary>
    ''' Loads the register chosen by Agenda into grdTabulka: data, helper-field list, captions,
    ''' formats and markers, then colours, the saved layout, final overrides and the title row
    ''' count.
    ''' </summary>
    Private Sub Natazeni()
        ' Paired with EndInitDXGrid after the per-agenda adjustments. The method has no early
        ' exit, so every branch runs inside this bracket.
        modDevExpress.BeginInitDXGrid(Me.grdTabulka)

        ' Each Case calls its own procedure and sets Me.Text with the row count after loading. An
        ' Agenda with no Case loads nothing and leaves the title as it was.
        Select Case Agenda
            ' Both lock lists (this one and ZamkyIPP) run the same steps: load, caption
            ' JE_POSLEDNI, add its true/false marker, fit widths and set the title. Only the
            ' procedure and the title text differ, so a change to one usually belongs in both.
            Case TypAgendy.ZamkyKontroly
                ' The procedure takes no arguments, so this list does not depend on Filtr. The
                ' result goes straight to the load call and is read nowhere else in the branch.
                Dim tabulka = MyContext.SpSeznamKontrolaUzaverky()
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                ' Columns("JE_POSLEDNI") yields Nothing when the procedure returns no field of
                ' that name, and setting Caption on Nothing throws NullReferenceException. This
                ' line therefore needs the field in the result. The ZamkyIPP branch below needs
                ' the same.
                grdTabulkaView.Columns("JE_POSLEDNI").Caption = "Je poslední?"
                modDevExpress.CreateGridColumnTrueFalse(grdTabulkaView, "JE_POSLEDNI")
                ' Widths are fitted after the caption and marker are set, so the fit measures the
                ' column in its final form before the layout step below.
                grdTabulkaView.BestFitColumns()
                ' PocetRadku is evaluated while the string is built, after the load call, so the
                ' title shows the freshly loaded count. With 12 rows it reads "Zámky agendy
                ' záznamů - (12)".
                Me.Text = $"Zámky agendy záznamů - ({PocetRadku()})"

            Case TypAgendy.ZamkyIPP
                Dim tabulka = MyContext.SpSeznamIPPUzaverky()
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                grdTabulkaView.Columns("JE_POSLEDNI").Caption = "Je poslední?"
                modDevExpress.CreateGridColumnTrueFalse(grdTabulkaView, "JE_POSLEDNI")
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Zámky agendy IPP - ({PocetRadku()})"

            Case TypAgendy.Zavislost
                ' DirectCast throws InvalidCastException unless Filtr is a ZavislostFiltr. Every
                ' filtered branch below relies on the caller setting the matching filter type.
                Dim _Filtr = DirectCast(Filtr, ZavislostFiltr)
                ' The nine arguments go by position: client status, okrsek, the six values PnP0 to
                ' PnP5, then ZobrazitVsePnP. Reordering these arguments changes which procedure
                ' parameter each one fills.
                Dim tabulka = MyContext.SpSeznamPnP(
                    _Filtr.StatusKlienta,
                    _Filtr.okrsek, _Filtr.PnP0, _Filtr.PnP1, _Filtr.PnP2, _Filtr.PnP3, _Filtr.PnP4, _Filtr.PnP5, _Filtr.ZobrazitVsePnP)


                ' Both names in the array are passed to the load call as helper fields. Stupeň is
                ' also hidden after the layout step, and OKRSEK_BARVA feeds the okrsek marker
                ' below.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"OKRSEK_BARVA", "Stupeň"})
                ' The Okrsek marker takes its colour from OKRSEK_BARVA, so that field must stay in
                ' the loaded data even though it is listed as a helper.
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "Okrsek", "OKRSEK_BARVA", False)
                ' STUPEN2 is not in the helper array, so it gets the PnP marker and then the
                ' caption Stupeň. The Klienti branch makes the same marker call on STUPEN2 but
                ' captions it PnP.
                modDevExpress.CreateGridColumnPnP2(grdTabulkaView, "STUPEN2")
                grdTabulkaView.Columns("STUPEN2").Caption = "Stupeň"
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Seznam příspěvků na péči - ({PocetRadku()})"

            ' This branch and the other plain lookup lists below only load the procedure result
            ' with the saved settings and set the title. No helper array is passed, so no field is
            ' marked as a helper.
            Case TypAgendy.KategorieUkonu
                ' Visual Basic allows a parameterless procedure to be called without parentheses,
                ' so this is the same kind of call as SpPS9CisFunkce() further down.
                Dim tabulka = MyContext.SpPS9CisKategorieUkonu
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Kategorie úkonů - ({PocetRadku()})"

            Case TypAgendy.Uzivatele
                ' The user name from modul is the only argument. The result is loaded with
                ' ID_NAZEV as a helper and True as the fifth argument, the same argument shape
                ' used for Kontroly and Smeny.
                Dim tabulka = MyContext.SpSeznamObedu(modul.UserName)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"ID_NAZEV"}, True)
                Me.Text = $"Uživatelé - ({PocetRadku()})"

            Case TypAgendy.IPP
                Dim _Filtr = DirectCast(Filtr, IPPFiltr)
                ' Seven filter values go by position: DatumOd, DatumDo, Status, Okrsek, StatusIPP,
                ' then the revision range DatumOdRevize and DatumDoRevize last.
                Dim tabulka = MyContext.SpSeznamIPP(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.Status, _Filtr.Okrsek, _Filtr.StatusIPP, _Filtr.DatumOdRevize, _Filtr.DatumDoRevize)
                ' KLIENT_ID and PRACOVNIK_BARVA are helpers. PRACOVNIK_BARVA is also the colour
                ' source of the marker on KlíčOvýPracovníK a few lines below, so the procedure
                ' must keep returning it.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"KLIENT_ID", "PRACOVNIK_BARVA"})
                ' The lock marker is created first and the caption Uzamknuto set afterwards. The
                ' Kontroly and Smeny branches apply the same marker and caption to their ZAMEK
                ' columns.
                modDevExpress.CreateGridColumnZamek3(grdTabulkaView, "ZAMEK")
                grdTabulkaView.Columns("ZAMEK").Caption = "Uzamknuto"
                ' The trailing underscores belong to the field names, so Platný_ and Akt_Klient_
                ' must be written exactly so for the yes/no markers to find their columns.
                modDevExpress.CreateGridColumnAnoNe(grdTabulkaView, "Platný_")
                modDevExpress.CreateGridColumnAnoNe(grdTabulkaView, "Akt_Klient_")
                ' The field name is passed with its mixed casing as written. KSS pairs the same
                ' name with PRACOVNIK_BARVA too, while Klienti pairs it with KLICOVY_BARVA.
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "KlíčOvýPracovníK", "PRACOVNIK_BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"IPP - ({PocetRadku()})"

            Case TypAgendy.Dokumenty
                Dim _Filtr = DirectCast(Filtr, DokumentyFiltr)
                ' Arguments in order: DatumOd, DatumDo and Agenda from the filter, a literal True,
                ' the Pracovnici right, modul.PravaNaOkrsek for this context, the Kontroly right,
                ' a flag, and the user name. The flag uses Or, so both name comparisons are always
                ' evaluated.
                Dim tabulka = MyContext.SpSeznamDokumentu(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.Agenda,
                                                          True, modul.JePravo(modul.PravaEnum.Pracovnici),
                                                                modul.PravaNaOkrsek(MyContext),
                                                          modul.JePravo(modul.PravaEnum.Kontroly),
                                                          UserName = "sa" Or UserName = "Pecovatelska sluzba", UserName
                                                          )
                ' BARVA is the only helper. It colours the marker on JméNo, while Agenda and Typ
                ' get their own document markers.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"BARVA"})
                modDevExpress.CreateGridColumnDokumenty(grdTabulkaView, "Agenda")
                modDevExpress.CreateGridColumnDokumentTyp(grdTabulkaView, "Typ")
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "JméNo", "BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Dokumenty - ({PocetRadku()})"

            Case TypAgendy.UkonyMimoEvid
                Dim tabulka = MyContext.SpPS9UkonyMimoEvidenci
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Úkony a jejich počty mimo evidenci - ({PocetRadku()})"

            Case TypAgendy.Sklady
                Dim tabulka = MyContext.SpPS9Sklady
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam skladů - ({PocetRadku()})"

            Case TypAgendy.PolozkySkladu
                Dim tabulka = MyContext.SpPS9SklPolozky
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Položky skladu (kompenzační pomůcky, jídlonosiče) - ({PocetRadku()})"

            Case TypAgendy.Zapujcky
                ' The date range comes from a ZapujckaFiltr. If Filtr holds a different filter
                ' type, the DirectCast above throws before any query runs.
                Dim _Filtr = DirectCast(Filtr, ZapujckaFiltr)
                Dim tabulka = MyContext.SpPS9SklZapujcky(_Filtr.DatumOd, _Filtr.DatumDo)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Zápůjčky - ({PocetRadku()})"

            Case TypAgendy.Vydejky
                Dim _Filtr = DirectCast(Filtr, VydejkaFiltr)
                ' The warehouse id goes first, then the date range. The Prijemky branch below
                ' passes the same three values in the same order to its own procedure.
                Dim tabulka = MyContext.SpPS9SklVydejky(_Filtr.SkladID, _Filtr.DatumOd, _Filtr.DatumDo)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Výdejky ze skladu (prodej, vyřazení) - ({PocetRadku()})"

            Case TypAgendy.Prijemky
                Dim _Filtr = DirectCast(Filtr, PrijemkaFiltr)
                Dim tabulka = MyContext.SpPS9SklPrijemky(_Filtr.SkladID, _Filtr.DatumOd, _Filtr.DatumDo)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Příjemky na sklad (od dodavatelů) - ({PocetRadku()})"

            Case TypAgendy.Tankovani
                Dim _Filtr = DirectCast(Filtr, TankovaniFiltr)
                Dim tabulka = MyContext.SpPS9CisTankovani(_Filtr.DatumOd, _Filtr.DatumDo)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam tankování PHM - ({PocetRadku()})"

            Case TypAgendy.Paliva
                Dim tabulka = MyContext.SpPS9CisPaliva
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam pohonných hmot - ({PocetRadku()})"

            Case TypAgendy.Auta
                Dim tabulka = MyContext.SpPS9CisAuta
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam vozidel - ({PocetRadku()})"

            Case TypAgendy.Prispevovatele
                ' The procedure is named SpPS9CisPrispevatele, while the agenda and title use
                ' Prispevovatele. The call has to keep the spelling the context declares.
                Dim tabulka = MyContext.SpPS9CisPrispevatele
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam přispěvovatelů - ({PocetRadku()})"

            Case TypAgendy.ZivMinVyziva
                Dim tabulka = MyContext.SpPS9CisZivMinVyziva
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam životního minima na výživu - ({PocetRadku()})"

            Case TypAgendy.ZivMinDomacnost
                Dim tabulka = MyContext.SpPS9CisZivMinDomacnost
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam životního minima na domácnost - ({PocetRadku()})"

            Case TypAgendy.PlatyPracovniku
                Dim tabulka = MyContext.SpPS9CisPlatyPracovniku
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam platů pracovníků - ({PocetRadku()})"

            Case TypAgendy.ZdrojKontaktu
                Dim tabulka = MyContext.SpPS9CisZdrojKontaktu
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam zdrojů kontaktů - ({PocetRadku()})"

            Case TypAgendy.Pokladny
                Dim tabulka = MyContext.SpPS9CisPokladny
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam pokladen - ({PocetRadku()})"

            Case TypAgendy.Svatky
                Dim tabulka = MyContext.SpPS9CisSvatky
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam svátků - ({PocetRadku()})"


            Case TypAgendy.Funkce
                Dim tabulka = MyContext.SpPS9CisFunkce()
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam pracovních zařazení - ({PocetRadku()})"

            Case TypAgendy.DuvodyUkonceni
                Dim tabulka = MyContext.SpPS9CisDuvodyUkonceni
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam důvodů ukončení - ({PocetRadku()})"

            Case TypAgendy.Lekari
                Dim tabulka = MyContext.SpPS9CisLekari()
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam lékařů - ({PocetRadku()})"

            Case TypAgendy.Diety
                Dim tabulka = MyContext.SpPS9CisDiety
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam diet - ({PocetRadku()})"

            Case TypAgendy.Pohyblivost
                Dim tabulka = MyContext.SpPS9CisPohyblivost
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam pohyblivostí - ({PocetRadku()})"


            Case TypAgendy.VelikostiBytu
                Dim tabulka = MyContext.SpPS9CisVelikostiBytu
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam velikostí bytů - ({PocetRadku()})"

            Case TypAgendy.TypyBytu
                Dim tabulka = MyContext.SpPS9CisTypyBytu
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam typů bytů - ({PocetRadku()})"


            Case TypAgendy.Duchody
                Dim tabulka = MyContext.SpPS9CisDuchody
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam důchodů - ({PocetRadku()})"

            Case TypAgendy.Klice
                Dim tabulka = MyContext.SpPS9CisKlice
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam zapůjčených klíčů - ({PocetRadku()})"

            Case TypAgendy.ZpusobyPlaceni
                Dim tabulka = MyContext.SpPS9CisZpusobyPlaceni
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam způsobu placení - ({PocetRadku()})"

            Case TypAgendy.ObecniUrady
                Dim tabulka = MyContext.SpPS9CisObecniUrady
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam obecních úřadů - ({PocetRadku()})"

            Case TypAgendy.OsobniCile
                Dim tabulka = MyContext.SpPS9CisOsobniCile
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam Osobních cílů - ({PocetRadku()})"
            Case TypAgendy.SkupinyUkonu
                Dim tabulka = MyContext.SpPS9CisSkupinyUkonu
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam skupin úkonů - ({PocetRadku()})"

            Case TypAgendy.Okrsky
                Dim tabulka = MyContext.SpPS9CisOkrsky
                ' Both worker colour fields are helpers, so they stay in the data for the two
                ' worker markers below. The okrsek's own colour is read from Barva.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"PRACOVNIK_BARVA", "ZASTUPCE_BARVA"})
                ' In this method the last marker argument is True exactly where the displayed
                ' field and its colour field are the same, as with Barva here. It is False
                ' wherever they differ, as in the two worker markers that follow.
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "Barva", "Barva", True)
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "PracovníK", "PRACOVNIK_BARVA", False)
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "ZáStupce", "ZASTUPCE_BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Seznam okrsků - ({PocetRadku()})"

            Case TypAgendy.Pracoviste
                Dim tabulka = MyContext.SpPS9CisPracoviste
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Seznam pracovišť / DPS - ({PocetRadku()})"

            Case TypAgendy.KSS
                Dim _Filtr = DirectCast(Filtr, KSSFiltr)
                ' Four values: DatumOd, DatumDo, Status and StatusKlienta. PRACOVNIK_BARVA is the
                ' only helper and colours the key-worker marker.
                Dim tabulka = MyContext.SpSeznamKSS(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.Status, _Filtr.StatusKlienta)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"PRACOVNIK_BARVA"})

                ' The licence is read on each KSS load. rc.Validni chooses the text, and rc.Cena
                ' supplies the value formatted with the "d" standard format.
                Dim rc = GetLicenceKSS()
                Dim LicencovanoText As String
                ' The licence state changes only the title text. The grid loads either way.
                If rc.Validni Then
                    LicencovanoText = $"licencováno do {rc.Cena:d}"
                Else
                    LicencovanoText = "nelicencováno"
                End If

                modDevExpress.CreateGridColumnAnoNe(grdTabulkaView, "Platné_")
                modDevExpress.CreateGridColumnAnoNe(grdTabulkaView, "Akt_Klient_")
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "KlíčOvýPracovníK", "PRACOVNIK_BARVA", False)
                grdTabulkaView.BestFitColumns()
                ' The title joins the count and the licence text with a semicolon. Five rows
                ' without a licence give "Seznam karet sociálních služeb klienta - (5);
                ' nelicencováno".
                Me.Text = $"Seznam karet sociálních služeb klienta - ({PocetRadku()}); {LicencovanoText}"

            Case TypAgendy.KSS_ZpusobyPodpory
                Dim tabulka = MyContext.SpKSSCisZpusobyPodpory
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                ' Each DXGridSloupec is built from a field name and a display caption, with
                ' optional named alignment, format and multiline settings. The list is applied
                ' after the load call, when the named columns already exist.
                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("NAZEV", "Název"))
                Uprava.Add(New DXGridSloupec("ZNENI", "Znění"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)
                Me.Text = $"Seznam způsobů podpory - ({PocetRadku()})"

            ' Rizika applies the same two renames as ZpusobyPodpory. Pomucky below renames only
            ' NAZEV.
            Case TypAgendy.KSS_Rizika
                Dim tabulka = MyContext.SpKSSCisRizika
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("NAZEV", "Název"))
                Uprava.Add(New DXGridSloupec("ZNENI", "Znění"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)
                Me.Text = $"Seznam rizik - ({PocetRadku()})"

            Case TypAgendy.KSS_Pomucky
                Dim tabulka = MyContext.SpKSSCisPomucky
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("NAZEV", "Název"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)
                Me.Text = $"Seznam pomůcek - ({PocetRadku()})"

            Case TypAgendy.VzdelavaciAktivita
                Dim _Filtr = DirectCast(Filtr, VzdelavaniFiltr)
                ' The variable is named BS here and in several branches below, but it is used just
                ' like tabulka elsewhere.
                Dim BS = MyContext.SpSeznamVzdelavaciAktivity(_Filtr.DatumOd, _Filtr.DatumDo)
                ' STAV_ID is the only helper field in this list.
                modDevExpress.NatahniDataDXGrid(grdTabulka, BS, myuserSettings, {"STAV_ID"})
                ' This title takes its count from bsData.Count, while the other branches use
                ' PocetRadku().
                Me.Text = $"Seznam vzdělávacích aktivit - ({bsData.Count})"

            Case TypAgendy.Cisobeda
                Dim BS = MyContext.SpSeznamCisobeda
                modDevExpress.NatahniDataDXGrid(grdTabulka, BS, myuserSettings)
                Me.Text = $"Typy obědů - ({PocetRadku()})"

            Case TypAgendy.Civilisti
                ' The literal 2 is the only argument. TRASA_BARVA is a helper and colours the car
                ' marker on TrasaRozvozu.
                Dim BS = MyContext.SpSeznamCivilista(2)
                modDevExpress.NatahniDataDXGrid(grdTabulka, BS, myuserSettings, {"TRASA_BARVA"})
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "TrasaRozvozu", "TRASA_BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Cizí strávníci - ({PocetRadku()})"

            Case TypAgendy.Stiznosti
                Dim _Filtr = DirectCast(Filtr, StiznostFiltr)
                ' Filter order: DatumOd, DatumDo, Okrsek, then Typ.
                Dim BS = MyContext.SpSeznamStiznosti(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.Okrsek, _Filtr.Typ)
                ' Each person column has its own colour helper: VYRIZUJE_BARVA for VyřIzuje and
                ' PRIJAL_BARVA for PřIjal.
                modDevExpress.NatahniDataDXGrid(grdTabulka, BS, myuserSettings, {"VYRIZUJE_BARVA", "PRIJAL_BARVA"})
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "VyřIzuje", "VYRIZUJE_BARVA", False)
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "PřIjal", "PRIJAL_BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Seznam stížností - ({PocetRadku()})"

            Case TypAgendy.HistoriePrihlaseni
                Dim _Filtr = DirectCast(Filtr, HistoriePrihlaseniFiltr)
                ' The current user name goes first, ahead of the filter's date range.
                Dim BS = MyContext.SpSeznamLogin(modul.UserName, _Filtr.DatumOd, _Filtr.DatumDo)
                ' The empty argument position leaves the helper parameter at its default, and only
                ' True is supplied, as the fifth argument. HistorieZaznamu and HistorieTisku use
                ' the same form.
                modDevExpress.NatahniDataDXGrid(grdTabulka, BS, myuserSettings, , True)
                Me.Text = $"Historie přihlášení - ({PocetRadku()})"

            Case TypAgendy.HistorieZaznamu
                Dim _Filtr = DirectCast(Filtr, ZaznamyFiltr)
                ' PocetZaznamu from the filter is the third argument, after the date range. The
                ' print history below takes the same filter type and the same three values.
                Dim BS = MyContext.SpSeznamLogZaznamy(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.PocetZaznamu)
                modDevExpress.NatahniDataDXGrid(grdTabulka, BS, myuserSettings, , True)
                ' Akce gets the add/edit/delete marker before the widths are fitted, so the fit
                ' includes it.
                modDevExpress.CreateGridColumnAddEditDelete(grdTabulkaView, "Akce")
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Historie záznamů - ({PocetRadku()})"

            Case TypAgendy.HistorieTisku
                Dim _Filtr = DirectCast(Filtr, ZaznamyFiltr)
                Dim BS = MyContext.SpSeznamLogPrint(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.PocetZaznamu)
                modDevExpress.NatahniDataDXGrid(grdTabulka, BS, myuserSettings, , True)
                Me.Text = $"Historie tisku - ({PocetRadku()})"

            Case TypAgendy.TestySobestacnosti
                Dim _Filtr = DirectCast(Filtr, TestSobestacnostFiltr)
                Dim BS = MyContext.SpSeznamTestySobestacnosti(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.ZobrazitVseTest, _Filtr.okrsek)
                modDevExpress.NatahniDataDXGrid(grdTabulka, BS, myuserSettings)
                Me.Text = $"Testy soběstačnosti - ({PocetRadku()})"

            Case TypAgendy.Zamky
                Dim tabulka = MyContext.SpSeznamZamku
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Zámky agendy péče - ({PocetRadku()})"

            Case TypAgendy.ZamkyKlienti
                ' The fixed span lists locks across all dates in it. Locks dated outside the span
                ' are not shown.
                Dim tabulka = MyContext.SpSeznamZamkuKlientVse(#1/1/2000#, #1/1/2100#)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Zámky agendy péče klientů - ({PocetRadku()})"

            Case TypAgendy.CiloveSkupiny
                Dim tabulka = MyContext.SpPS9BeginCilSkupiny()
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Cílové skupiny - ({PocetRadku()})"

            Case TypAgendy.Ukony
                Dim _Filtr = DirectCast(Filtr, UkonFiltr)
                ' Only the Aktualni value of UkonFiltr is passed. This list takes no date range.
                Dim tabulka = MyContext.Spps9PrehledUkonu(_Filtr.Aktualni)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)

                Dim Uprava As New List(Of DXGridSloupec)
                ' "c" formats as currency in the current culture, and Far aligns the value to the
                ' far edge. KolikráTPoužIt gets only the alignment and keeps its default number
                ' format.
                Uprava.Add(New DXGridSloupec("BěžNáCena", "Běžná cena", HorzAlignment:=HorzAlignment.Far, FormatType:="c"))
                Uprava.Add(New DXGridSloupec("KolikráTPoužIt", "Kolikrát použit", HorzAlignment:=HorzAlignment.Far))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "Barva", "Barva", True)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Poskytované úkony - ({PocetRadku()})"

            Case TypAgendy.Klienti
                Dim _Filtr = DirectCast(Filtr, KlientFiltr)
                ' Sixteen filter values go by position. Kontakty passes the same sixteen in the
                ' same order, so a change to KlientFiltr or to the parameter order affects both.
                Dim tabulka = MyContext.SpPs9Klienti(_Filtr.Status, _Filtr.Okrsek, _Filtr.Klicovy, _Filtr.Pecovatelka, _Filtr.Trasavs, _Filtr.DPS, _Filtr.Ulice, _Filtr.PSC, _Filtr.Mesto, _Filtr.Lekar, _Filtr.Klic, _Filtr.Ukon, _Filtr.Pouzeukon, _Filtr.Donator, _Filtr.Skupina1, _Filtr.Skupina2)
                ' PnP is a helper here and is also hidden after the layout step. The five *_BARVA
                ' helpers each colour one marker below: okrsek, weekday route, weekend route, key
                ' worker and carer.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"ANONYM", "PSEUDO", "OKRSEK_BARVA", "TRASAVS_BARVA", "TRASANE_BARVA", "KLICOVY_BARVA", "PECOVATELKA_BARVA", "PnP"})
                modDevExpress.CreateGridColumnMuzZena(grdTabulkaView, "Pohlaví")
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "Okrsek", "OKRSEK_BARVA", False)
                modDevExpress.CreateGridColumnPnP2(grdTabulkaView, "STUPEN2")
                grdTabulkaView.Columns("STUPEN2").Caption = "PnP"
                ' The weekday and weekend delivery columns get car markers coloured from
                ' TRASAVS_BARVA and TRASANE_BARVA.
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "RozvozVš_Dny", "TRASAVS_BARVA", False)
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "RozvozVíKend", "TRASANE_BARVA", False)
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "KlíčOvýPracovníK", "KLICOVY_BARVA", False)
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "PečOvatelka", "PECOVATELKA_BARVA", False)

                ' PřErušIt uses its own true/false marker variant. PláNovat uses the plain one
                ' also applied to JE_POSLEDNI and VYKAZ_MPSV.
                modDevExpress.CreateGridColumnTrueFalsePrerusit(grdTabulkaView, "PřErušIt")
                modDevExpress.CreateGridColumnTrueFalse(grdTabulkaView, "PláNovat")
                grdTabulkaView.BestFitColumns()

                Me.Text = $"Klienti - ({PocetRadku()})"

            Case TypAgendy.Kontakty
                Dim _Filtr = DirectCast(Filtr, KlientFiltr)
                ' Kontakty reuses KlientFiltr, so the cast above expects that same filter type
                ' here.
                Dim tabulka = MyContext.SpPS9BeginKontakty(_Filtr.Status, _Filtr.Okrsek, _Filtr.Klicovy, _Filtr.Pecovatelka, _Filtr.Trasavs, _Filtr.DPS, _Filtr.Ulice, _Filtr.PSC, _Filtr.Mesto, _Filtr.Lekar, _Filtr.Klic, _Filtr.Ukon, _Filtr.Pouzeukon, _Filtr.Donator, _Filtr.Skupina1, _Filtr.Skupina2)
                ' ANONYM and PSEUDO are helpers here as in Klienti and Pracovnici. INFORMOVAT is a
                ' helper only in this list.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"ANONYM", "PSEUDO", "INFORMOVAT", "KLIENT_ID"})
                Me.Text = $"Kontakty - ({PocetRadku()})"

            Case TypAgendy.KnihaDPS
                Dim _Filtr = DirectCast(Filtr, KnihaDPSFiltr)
                Dim tabulka = MyContext.SpPs9SeznamObyvatelDPS(_Filtr.DPS, _Filtr.BydliOd, _Filtr.BydliDo)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Kniha DPS - ({PocetRadku()})"

            Case TypAgendy.Kontroly
                Dim _Filtr = DirectCast(Filtr, KontrolaFiltr)
                ' Eleven arguments: ten filter values (DatumOd, DatumDo, Status, Klient, Provedl,
                ' Okrsek, Dulezitost, Skupina1, Skupina2, Precteno) and finally the user name from
                ' modul.
                Dim tabulka = MyContext.SpPs9SeznamKontrolVse2024(_Filtr.DatumOd, _Filtr.DatumDo, _Filtr.Status, _Filtr.Klient, _Filtr.Provedl, _Filtr.Okrsek, _Filtr.Dulezitost, _Filtr.Skupina1, _Filtr.Skupina2, _Filtr.Precteno, modul.UserName())
                ' DULEZITOST and ODBER_ID are helpers, while DůLežItost gets the importance
                ' marker. True is the fifth argument, as in the Uzivatele and Smeny loads.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"DULEZITOST", "ODBER_ID"}, True)

                modDevExpress.CreateGridColumnZamek3(grdTabulkaView, "ZAMEK")
                modDevExpress.CreateGridColumnDulezitost(grdTabulkaView, "DůLežItost")
                modDevExpress.CreateGridColumnSchrankaPrecteno(grdTabulkaView, "PRECTENO")
                ' The PRECTENO header shows the image at index 0 of the view's image collection,
                ' centred. This is set after its marker is created.
                grdTabulkaView.Columns("PRECTENO").ImageAlignment = StringAlignment.Center
                grdTabulkaView.Columns("PRECTENO").ImageIndex = 0
                grdTabulkaView.BestFitColumns()
                ' The caption is set after BestFitColumns, so the fitted width was measured with
                ' the caption the column had before.
                grdTabulkaView.Columns("ZAMEK").Caption = "Uzamknuto"
                Me.Text = $"Záznamy - ({PocetRadku()})"

            Case TypAgendy.KontrolyTexty
                Dim tabulka = MyContext.SpPs9SeznamKontrolTexty
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                Me.Text = $"Záznamy texty - ({PocetRadku()})"

            Case TypAgendy.Trasy
                Dim tabulka = MyContext.SpPS9BeginTrasy()
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "Barva", "Barva", True)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Rozvozové trasy - ({PocetRadku()})"

            Case TypAgendy.Setreni
                ' Setreni takes no filter. PROVEDL_BARVA and SPOLU_BARVA are helpers that colour
                ' the Provedl and Spolupracoval markers.
                Dim tabulka = MyContext.SpPS9Setreni()
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"PROVEDL_BARVA", "SPOLU_BARVA"})

                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("PříJmeníAJméNo", "Příjmení a jméno"))
                Uprava.Add(New DXGridSloupec("ULICE", "Ulice"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "Provedl", "PROVEDL_BARVA", False)
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "Spolupracoval", "SPOLU_BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Sociální šetření - ({PocetRadku()})"

            Case TypAgendy.Obedy
                Dim _Filtr = DirectCast(Filtr, ObedFiltr)
                ' Arguments: prvniho and posledniho, the rounding setting from myConfig, Trasa,
                ' Okrsek, a literal False, Stravnici and an empty string. The rounding comes from
                ' configuration, not from the filter.
                Dim tabulka = MyContext.SpPS9BeginObedNEW(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Trasa, _Filtr.Okrsek, False, _Filtr.Stravnici, "")

                ' Nineteen helpers. OKRSEK_BARVA and TRASA_BARVA colour the okrsek and route
                ' markers, and PRACOVNIK is also hidden through VisibleIndex after the layout
                ' step.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"ENTITA", "PRACOVNIK", "ENTITA_A_ID", "DVOJICE", "TITUL", "MESICROK", "NEOBEDY", "OBEDY", "MAPLATIT", "JMENO", "PRIJMENI", "SLOZENKA", "RODNE", "CJEDNACI", "OKRSEK", "OKRSEKID", "IDTRASY", "OKRSEK_BARVA", "TRASA_BARVA"})

                Dim Uprava As New List(Of DXGridSloupec)
                ' Fourteen renames follow. PRAJM, the first, is also pinned to the left below.
                Uprava.Add(New DXGridSloupec("PRAJM", "Příjmení a jméno"))
                Uprava.Add(New DXGridSloupec("ULICE", "Ulice"))
                Uprava.Add(New DXGridSloupec("MESTO", "Město"))
                Uprava.Add(New DXGridSloupec("PSC", "PSČ"))
                Uprava.Add(New DXGridSloupec("STRAVNIK", "Strávník"))
                Uprava.Add(New DXGridSloupec("OSCIS", "Osobní číslo"))
                ' Format "0" shows whole numbers, so 4 shows as 4 and 2.6 as 3. The value is
                ' right-aligned.
                Uprava.Add(New DXGridSloupec("POCET", "Počet", FormatType:="0", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("CENA", "Cena", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                ' Celkem is centred, while Cena and Zaplaceno are right-aligned. BUDEPLATIT is
                ' also the column summed into lblSoucet below.
                Uprava.Add(New DXGridSloupec("BUDEPLATIT", "Celkem", FormatType:="c", HorzAlignment:=HorzAlignment.Center))
                Uprava.Add(New DXGridSloupec("NAZEVOKRSKU", "Okrsek"))
                Uprava.Add(New DXGridSloupec("ZPUSOBUHRADY", "Způsob úhrady"))
                ' The field is spelled Zaplaceno here, while the payment branches use ZAPLACENO.
                Uprava.Add(New DXGridSloupec("Zaplaceno", "Zaplaceno", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("NAZEVTRASY", "Trasa-pořadí"))
                Uprava.Add(New DXGridSloupec("POZNAMKA", "Poznámka"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                ' Pinning the name column to the left keeps it visible while scrolling across the
                ' wide list.
                grdTabulkaView.Columns("PRAJM").Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left

                ' The total of BUDEPLATIT is read from the view after loading and shown in
                ' current-culture currency.
                lblSoucet.Text = SectiSloupec(grdTabulkaView, "BUDEPLATIT").ToString("C")
                ' The diner marker and the two colour markers are added after the total is read,
                ' so the sum is taken before those column changes.
                modDevExpress.CreateGridColumnStravnik(grdTabulkaView, "STRAVNIK")
                ' The okrsek name and route name columns take their colours from OKRSEK_BARVA and
                ' TRASA_BARVA, both in the helper list above.
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "NAZEVOKRSKU", "OKRSEK_BARVA", False)
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "NAZEVTRASY", "TRASA_BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Obědy - ({PocetRadku()})"

            Case TypAgendy.Pece2023
                Dim _Filtr = DirectCast(Filtr, PeceFiltr)
                ' Clear empties the current list instance before it is replaced, so any other
                ' holder of that same list sees it emptied too.
                Me.gridIDs.Clear()

                ' ToList runs the stored procedure once and keeps the rows. A LINQ to SQL
                ' procedure result can be enumerated only once, and here it is read twice: once
                ' for the IDs and once for the grid.
                Dim tabulka As List(Of SpPS9BeginPece2014Result)
                ' KLIENT and klient are the same member, because Visual Basic names are
                ' case-insensitive. With no client set, an empty string is passed, so ToString is
                ' never called on Nothing.
                If _Filtr.KLIENT Is Nothing Then
                    tabulka = MyContext.SpPS9BeginPece2014(_Filtr.prvniho, _Filtr.posledniho, _Filtr.Okrsek, _Filtr.Ukon, _Filtr.ZpusobPlaceni, "", _Filtr.Donator, _Filtr.Pecovatelka).ToList()
                Else
                    tabulka = MyContext.SpPS9BeginPece2014(_Filtr.prvniho, _Filtr.posledniho, _Filtr.Okrsek, _Filtr.Ukon, _Filtr.ZpusobPlaceni, _Filtr.klient.ToString(), _Filtr.Donator, _Filtr.Pecovatelka).ToList()
                End If

                ' Distinct keeps each ID once even when a record spans several rows.
                Me.gridIDs = tabulka.Select(Function(p) p.ID).Distinct().ToList()

                ' Five helpers. ZAMEK is one of them here, while several other lists give ZAMEK a
                ' lock marker instead.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"UKONYID", "FAKULTATIVNI", "JEDNOTKA", "OBEDOVY", "ZAMEK"})

                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("PRAJM", "Příjmení a jméno"))
                Uprava.Add(New DXGridSloupec("ADRESA", "Adresa"))
                Uprava.Add(New DXGridSloupec("NAZEV", "Úkon"))
                ' "n" shows grouped digits with the culture's default decimals. Under en-US,
                ' 1234.5 shows as 1,234.50.
                Uprava.Add(New DXGridSloupec("POCETUKONU", "Počet", FormatType:="n", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("MINUT", "Minut", FormatType:="n", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("PRUMCENA", "Cena", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                ' CELKOVACENA is shown as Celkem and is also the column summed into SoucetPece
                ' below.
                Uprava.Add(New DXGridSloupec("CELKOVACENA", "Celkem", FormatType:="c", HorzAlignment:=HorzAlignment.Far))

                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                ' As in the meals list, PRAJM is pinned to the left so names stay in view.
                grdTabulkaView.Columns("PRAJM").Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                ' Barva is both shown and used as its own colour source, so True is passed.
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "Barva", "Barva", True)

                ' The sum is read from the view after loading and column setup and stored in
                ' SoucetPece for ZobrazSouctyPece below.
                SoucetPece = SectiSloupec(grdTabulkaView, "CELKOVACENA")
                ' SoucetPece1 is reset only when the list is empty. With rows present it keeps
                ' whatever value it already had.
                If PocetRadku() <= 0 Then
                    SoucetPece1 = CDec(0)
                End If
                ' ZobrazSouctyPece runs after SoucetPece is set and, for an empty list, after
                ' SoucetPece1 is reset to zero.
                ZobrazSouctyPece()

                grdTabulkaView.BestFitColumns()
                Me.Text = $"Péče - ({PocetRadku()})"

            Case TypAgendy.Smlouvy
                Dim _Filtr = DirectCast(Filtr, SmlouvaFiltr)
                ' Both IIf branches are always evaluated, and the result is Object. A Nothing
                ' okrsek or template becomes an empty string.
                Dim tabulka = MyContext.SpPS9BeginSmlouva(IIf(_Filtr.Okrsek Is Nothing, "", _Filtr.Okrsek), IIf(_Filtr.RSablona Is Nothing, "", _Filtr.RSablona), _Filtr.JenPlatne, _Filtr.DatumZahajeniOd, _Filtr.DatumZahajeniDo)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)

                ' Platné here has no trailing underscore, unlike Platné_ in the KSS list.
                modDevExpress.CreateGridColumnAnoNe(grdTabulkaView, "Platné")
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Smlouvy ({PocetRadku()})"

            Case TypAgendy.UkonySmlouvy
                Dim _Filtr = DirectCast(Filtr, UkonyFiltr)
                ' Okrsek and RSablona get the same Nothing-to-empty-string conversion as in
                ' Smlouvy. Ukon comes first and Urad third, giving seven arguments where the
                ' contract list has five.
                Dim tabulka = MyContext.SpPS9BeginSmlouvaUkony(_Filtr.Ukon, IIf(_Filtr.Okrsek Is Nothing, "", _Filtr.Okrsek), _Filtr.Urad, IIf(_Filtr.RSablona Is Nothing, "", _Filtr.RSablona), _Filtr.JenPlatne, _Filtr.DatumZahajeniOd, _Filtr.DatumZahajeniDo)
                ' BARVA colours the ÚKon marker and PRACOVNIK_BARVA the PečOvatelka marker. The
                ' three *_ID fields are helpers only.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"KLIENT_ID", "ROZHODNUTI_ID", "UKON_ID", "BARVA", "PRACOVNIK_BARVA"})

                modDevExpress.CreateGridColumnAnoNe(grdTabulkaView, "Platné")
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "ÚKon", "BARVA", False)
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "PečOvatelka", "PRACOVNIK_BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Úkony smluv ({PocetRadku()})"

            Case TypAgendy.Pokladna_JedenKlient
                Dim _Filtr = DirectCast(Filtr, PokladnaFiltrJedenKlient)
                ' With no client id, the client with the highest ID is used. If KLIENT is empty,
                ' FirstOrDefault gives Nothing and reading ID throws NullReferenceException.
                If _Filtr.klientid Is Nothing Then
                    ' The Select is an identity projection. The query orders clients by ID
                    ' descending and takes the first, so it yields the highest ID.
                    Dim klient = MyContext.KLIENTs.OrderByDescending(Function(kl) kl.ID).Select(Function(kl) kl).FirstOrDefault()
                    ' The chosen ID is written back into the filter object, so the filter still
                    ' holds it after this load.
                    _Filtr.klientid = klient.ID
                End If
                ' The client ID and the cash-desk kind are the only arguments.
                Dim pokladna = MyContext.SpPohybyUctuKlienta(_Filtr.klientid, _Filtr.DruhPokladny)
                ' STRAVNIK is the only helper in this list.
                modDevExpress.NatahniDataDXGrid(grdTabulka, pokladna, myuserSettings, {"STRAVNIK"})

                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("DATUM", "Datum"))
                Uprava.Add(New DXGridSloupec("PRAJM", "Klient"))
                Uprava.Add(New DXGridSloupec("POPIS", "Popis"))
                ' The prescribed amounts, payments and debts for care and meals are all currency
                ' and right-aligned. DLUZI shows the combined debt.
                Uprava.Add(New DXGridSloupec("PREDPIS_UKONY", "Předpis úkony", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("UHRADA_UKONY", "Úhrada úkon", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("PREDPIS_OBEDY", "Předpis stravné", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("UHRADA_OBEDY", "Úhrada stravné", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("DLUZIUKONY", "Dluží úkony", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("DLUZIOBEDY", "Dluží stravné", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("DLUZI", "Dluží celkem", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                ' "MMMM yyyy" shows the culture's full month name and a four-digit year, so the
                ' period appears by month, not by day.
                Uprava.Add(New DXGridSloupec("OBDOBI", "Období", FormatType:="MMMM yyyy"))

                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)
                ' The title reads the client name from _Filtr.klient.PRAJM, not from the loaded
                ' rows.
                Me.Text = $"Seznam pohybů pro klienta {_Filtr.klient.PRAJM} - ({PocetRadku()})"

            Case TypAgendy.Pokladna_VsichniKlienti
                Dim _Filtr = DirectCast(Filtr, PokladnaFiltr)
                ' SelectedIndex is -1 when no sort option is selected, and that value is passed on
                ' unchanged.
                Dim pokladna = MyContext.SpPS9Pokladna(0, _Filtr.prvniho, _Filtr.posledniho, cmbRaditPokladnu.SelectedIndex, 2, _Filtr.DruhPokladny)
                ' SLOUPEC, STRAVNIK and TRASA are helpers. The two SQL totals below also filter on
                ' a POKLADNA column named SLOUPEC with SLOUPEC > 0.
                modDevExpress.NatahniDataDXGrid(grdTabulka, pokladna, myuserSettings, {"SLOUPEC", "STRAVNIK", "TRASA"})

                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("DATUM", "Datum"))
                Uprava.Add(New DXGridSloupec("PRAJM", "Klient"))
                Uprava.Add(New DXGridSloupec("POPIS", "Popis"))
                ' CASTKA is shown as Úhrada. The SQL totals below sum the same-named column of
                ' POKLADNA.
                Uprava.Add(New DXGridSloupec("CASTKA", "Úhrada", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("OBDOBI", "Na/za období", FormatType:="MMMM yyyy"))
                Uprava.Add(New DXGridSloupec("POZNAMKA", "Poznámka"))
                Uprava.Add(New DXGridSloupec("OSCIS", "Os. číslo"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                ' The title is set before the balance queries run. Its count comes from the grid,
                ' not from those totals.
                Me.Text = $"Pokladna - ({PocetRadku()})"
                ' The opening balance is the state at the end of the day before the period. With
                ' prvniho on the 1st of a month, that is the last day of the previous month.
                Dim StavPoc = modul.StavPokladny(DateAdd(DateInterval.Day, -1, _Filtr.prvniho), _Filtr.DruhPokladny)
                ' The cash-desk kind goes in as parameter {0} and is matched as a prefix through
                ' LIKE {0} + '%'. Nothing becomes "", and that matches every kind.
                ' ISNULL(SUM(...),0) makes a period with no movements give 0 instead of NULL, and
                ' BETWEEN includes both boundary dates.
                Dim ZaObdobi = MyContext.ExecuteQuery(Of Decimal)("SELECT ISNULL(SUM(CASTKA),0) AS CELKEM FROM POKLADNA JOIN DRUHPOKLADNY ON POKLADNA.DRUHPOKLADNY = DRUHPOKLADNY.ID WHERE DRUHPOKLADNY.NAZEV LIKE {0} + '%' AND SLOUPEC > 0 AND DATUM BETWEEN {1} AND {2}", If(_Filtr.DruhPokladny, ""), _Filtr.prvniho, _Filtr.posledniho).FirstOrDefault
                ' The closing balance is taken at posledniho for the same cash-desk kind, so the
                ' opening balance, period total and closing balance all use one kind.
                Dim StavKon = modul.StavPokladny(_Filtr.posledniho, _Filtr.DruhPokladny)
                ' This total selects by OBDOBI equal to the period's first day, not by payment
                ' date. It therefore counts payments assigned to this period even if they were
                ' paid outside it.
                Dim StavVztah = MyContext.ExecuteQuery(Of Decimal)("SELECT ISNULL(SUM(CASTKA),0) AS CELKEM FROM POKLADNA JOIN DRUHPOKLADNY ON POKLADNA.DRUHPOKLADNY = DRUHPOKLADNY.ID WHERE DRUHPOKLADNY.NAZEV LIKE {0} + '%' AND SLOUPEC > 0 AND OBDOBI={1}", If(_Filtr.DruhPokladny, ""), _Filtr.prvniho).FirstOrDefault

                ' Four figures in current-culture currency, separated by five spaces each: opening
                ' balance, movements in the period, closing balance, and amounts assigned to the
                ' period.
                lblSoucet.Text = "Poč. stav: " & StavPoc.ToString("C") & Space(5) & "V období: " & ZaObdobi.ToString("C") & Space(5) & "Konečný stav: " & StavKon.ToString("C") & Space(5) & "Vztahující se k období: " & StavVztah.ToString("C")

            ' Each of the four payment branches sets the month via NastavPlatnaRozhodnuti, then
            ' loads, renames, sums BUDEPLATIT and adds markers. They differ in procedure, in the
            ' STRAVA and VRATKA columns, and in the title.
            Case TypAgendy.Platba_Klasicky
                Dim _Filtr = DirectCast(Filtr, PlatbaFiltr)
                ' Month and year come from prvniho only, so a posledniho in another month does not
                ' change which month is set. The call runs before the payment query.
                Dim rozhodovana As Short = Month(_Filtr.prvniho)
                ' Month and Year return Integer, and assigning them to Short narrows the value. A
                ' month of 1 to 12 and a year up to 9999 both fit.
                Dim rokr As Short = Year(_Filtr.prvniho)
                modul.NastavPlatnaRozhodnuti(rozhodovana, rokr)

                ' Two empty strings fill the sixth and eighth positions. Okrsek, Pecovatelka,
                ' Trasa and Donator come from the filter, and the rounding setting from myConfig.
                Dim tabulka = MyContext.SpPS9BeginPlatba(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Okrsek, _Filtr.Pecovatelka, "", _Filtr.Trasa, "", _Filtr.Donator)
                ' The fifth and sixth positions are left blank and True is passed seventh. All
                ' four payment branches pass the same fifteen helper names; the refund branch
                ' lists them in another order.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"DVOJICE", "TITUL", "PSC", "SIPO", "MESICROK", "NEBUDEPLATIT", "OKRSEK", "JMENO", "PRIJMENI", "SLOZENKA", "CJEDNACI", "RODNE", "IDTRASY", "OKRSEK_BARVA", "TRASA_BARVA"}, , , True)

                Dim Uprava As New List(Of DXGridSloupec)
                ' vbCrLf splits the header into two lines.
                Uprava.Add(New DXGridSloupec("PRAJM", "Příjmení a" & vbCrLf & "jméno"))
                ' Renames from here on are appended after the two-line PRAJM caption.
                Uprava.Add(New DXGridSloupec("ULICE", "Ulice"))
                Uprava.Add(New DXGridSloupec("MESTO", "Město"))
                Uprava.Add(New DXGridSloupec("OSCIS", "Os. číslo"))
                ' NEOBEDY is shown here under the caption Péče, while the meals list treats it as
                ' a helper.
                Uprava.Add(New DXGridSloupec("NEOBEDY", "Péče", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("OBEDY", "Obědy", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("FAKULTATIVNI", "Fakultativní", FormatType:="c"))
                ' The total field is CELKEM here and Celkem in the combined branches.
                Uprava.Add(New DXGridSloupec("CELKEM", "Celkem", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("MUZEPLATIT", "Může" & vbCrLf & "platit", FormatType:="c", HorzAlignment:=HorzAlignment.Center))
                Uprava.Add(New DXGridSloupec("BUDEPLATIT", "Bude" & vbCrLf & "platit", FormatType:="c", HorzAlignment:=HorzAlignment.Center))

                Uprava.Add(New DXGridSloupec("ZPUSOBUHRADY", "Způsob" & vbCrLf & "platby"))
                Uprava.Add(New DXGridSloupec("NAZEVOKRSKU", "Okrsek"))

                ' ZAPLACENO gets currency format here. The combined branches rename it without a
                ' format.
                Uprava.Add(New DXGridSloupec("ZAPLACENO", "Zaplaceno", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("NAZEVTRASY", "Trasa-pořadí"))
                Uprava.Add(New DXGridSloupec("OBEC", "Obecní úřad"))
                Uprava.Add(New DXGridSloupec("POZNAMKA", "Poznámka"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                ' BUDEPLATIT is summed after the renames and before the markers. For rows of 100
                ' and 250, the label shows 350 in the culture's currency form.
                lblSoucet.Text = SectiSloupec(grdTabulkaView, "BUDEPLATIT").ToString("C")
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "NAZEVOKRSKU", "OKRSEK_BARVA", False)
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "NAZEVTRASY", "TRASA_BARVA", False)
                grdTabulkaView.BestFitColumns()
                ' The month name and year both come from prvniho, the same month passed to
                ' NastavPlatnaRozhodnuti above.
                Me.Text = $"Platba za úkony {_Filtr.prvniho:MMMM} {_Filtr.prvniho:yyyy} - ({PocetRadku()})"

            Case TypAgendy.Platba_Spojeny
                Dim _Filtr = DirectCast(Filtr, PlatbaFiltr)
                Dim rozhodovana As Short = Month(_Filtr.prvniho)
                Dim rokr As Short = Year(_Filtr.prvniho)
                modul.NastavPlatnaRozhodnuti(rozhodovana, rokr)

                ' The argument list matches the classic payment; only the procedure differs.
                Dim tabulka = MyContext.SpPS9BeginSpojenaPlatba(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Okrsek, _Filtr.Pecovatelka, "", _Filtr.Trasa, "", _Filtr.Donator)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"DVOJICE", "TITUL", "PSC", "SIPO", "MESICROK", "NEBUDEPLATIT", "OKRSEK", "JMENO", "PRIJMENI", "SLOZENKA", "CJEDNACI", "RODNE", "IDTRASY", "OKRSEK_BARVA", "TRASA_BARVA"}, , , True)

                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("PRAJM", "Příjmení a" & vbCrLf & "jméno"))
                Uprava.Add(New DXGridSloupec("ULICE", "Ulice"))
                Uprava.Add(New DXGridSloupec("MESTO", "Město"))
                Uprava.Add(New DXGridSloupec("OSCIS", "Os. číslo"))
                Uprava.Add(New DXGridSloupec("NEOBEDY", "Péče", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("OBEDY", "Obědy", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("FAKULTATIVNI", "Fakultativní", FormatType:="c"))
                ' STRAVA appears only in the combined branches, captioned Stravné.
                Uprava.Add(New DXGridSloupec("STRAVA", "Stravné", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("Celkem", "Celkem", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("MUZEPLATIT", "Může" & vbCrLf & "platit", FormatType:="c", HorzAlignment:=HorzAlignment.Center))
                Uprava.Add(New DXGridSloupec("BUDEPLATIT", "Bude" & vbCrLf & "platit", FormatType:="c", HorzAlignment:=HorzAlignment.Center))
                Uprava.Add(New DXGridSloupec("ZPUSOBUHRADY", "Způsob" & vbCrLf & "platby"))
                Uprava.Add(New DXGridSloupec("NAZEVOKRSKU", "Okrsek"))
                Uprava.Add(New DXGridSloupec("ZAPLACENO", "Zaplaceno"))
                Uprava.Add(New DXGridSloupec("NAZEVTRASY", "Trasa-pořadí"))
                Uprava.Add(New DXGridSloupec("OBEC", "Obecní úřad"))
                Uprava.Add(New DXGridSloupec("POZNAMKA", "Poznámka"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                lblSoucet.Text = SectiSloupec(grdTabulkaView, "BUDEPLATIT").ToString("C")
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "NAZEVOKRSKU", "OKRSEK_BARVA", False)
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "NAZEVTRASY", "TRASA_BARVA", False)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Platba za úkony a obědy {_Filtr.prvniho:MMMM} {_Filtr.prvniho:yyyy} - ({PocetRadku()})"

            Case TypAgendy.Platba_Spojeny_Dopredu
                Dim _Filtr = DirectCast(Filtr, PlatbaFiltr)
                Dim rozhodovana As Short = Month(_Filtr.prvniho)
                Dim rokr As Short = Year(_Filtr.prvniho)
                modul.NastavPlatnaRozhodnuti(rozhodovana, rokr)

                ' Same arguments again. The title of this branch uses Mesic rather than prvniho.
                Dim tabulka = MyContext.SpPS9BeginSpojenaPlatbaDopredu(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Okrsek, _Filtr.Pecovatelka, "", _Filtr.Trasa, "", _Filtr.Donator)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"DVOJICE", "TITUL", "PSC", "SIPO", "MESICROK", "NEBUDEPLATIT", "OKRSEK", "JMENO", "PRIJMENI", "SLOZENKA", "CJEDNACI", "RODNE", "IDTRASY", "OKRSEK_BARVA", "TRASA_BARVA"}, , , True)

                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("PRAJM", "Příjmení a" & vbCrLf & "jméno"))
                Uprava.Add(New DXGridSloupec("ULICE", "Ulice"))
                Uprava.Add(New DXGridSloupec("MESTO", "Město"))
                Uprava.Add(New DXGridSloupec("OSCIS", "Os. číslo"))
                Uprava.Add(New DXGridSloupec("NEOBEDY", "Péče", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("OBEDY", "Obědy", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("FAKULTATIVNI", "Fakultativní", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("STRAVA", "Stravné", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("Celkem", "Celkem", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("MUZEPLATIT", "Může" & vbCrLf & "platit", FormatType:="c", HorzAlignment:=HorzAlignment.Center))
                Uprava.Add(New DXGridSloupec("BUDEPLATIT", "Bude" & vbCrLf & "platit", FormatType:="c", HorzAlignment:=HorzAlignment.Center))
                Uprava.Add(New DXGridSloupec("ZPUSOBUHRADY", "Způsob" & vbCrLf & "platby"))
                Uprava.Add(New DXGridSloupec("NAZEVOKRSKU", "Okrsek"))
                Uprava.Add(New DXGridSloupec("ZAPLACENO", "Zaplaceno"))
                Uprava.Add(New DXGridSloupec("NAZEVTRASY", "Trasa-pořadí"))
                Uprava.Add(New DXGridSloupec("OBEC", "Obecní úřad"))
                Uprava.Add(New DXGridSloupec("POZNAMKA", "Poznámka"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                lblSoucet.Text = SectiSloupec(grdTabulkaView, "BUDEPLATIT").ToString("C")
                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "NAZEVOKRSKU", "OKRSEK_BARVA", False)
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "NAZEVTRASY", "TRASA_BARVA", False)
                grdTabulkaView.BestFitColumns()
                ' Care is shown for Mesic and meals for the month after it: Mesic in May gives
                ' care for May and meals for June. Month names follow the current culture.
                Me.Text = $"Platba za úkony - ({_Filtr.Mesic:MMMM} {_Filtr.Mesic:yyyy}) a obědy ({DateAdd(DateInterval.Month, 1, _Filtr.Mesic):MMMM} {DateAdd(DateInterval.Month, 1, _Filtr.Mesic):yyyy}) - ({PocetRadku()})"

            ' The refund variant adds the VRATKA column to the forward combined list. Otherwise
            ' its steps match.
            Case TypAgendy.Platba_Spojeny_Dopredu_Vratka
                Dim _Filtr = DirectCast(Filtr, PlatbaFiltr)
                Dim rozhodovana As Short = Month(_Filtr.prvniho)
                Dim rokr As Short = Year(_Filtr.prvniho)
                modul.NastavPlatnaRozhodnuti(rozhodovana, rokr)

                Dim tabulka = MyContext.SpPS9BeginSpojenaPlatbaDopreduVratka(_Filtr.prvniho, _Filtr.posledniho, myConfig.ZpusobZaokrouhlovani, _Filtr.Okrsek, _Filtr.Pecovatelka, "", _Filtr.Trasa, "", _Filtr.Donator)
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"OKRSEK", "RODNE", "SLOZENKA", "DVOJICE", "PSC", "CJEDNACI", "IDTRASY", "SIPO", "MESICROK", "TITUL", "NEBUDEPLATIT", "JMENO", "PRIJMENI", "OKRSEK_BARVA", "TRASA_BARVA"}, , , True)

                Dim Uprava As New List(Of DXGridSloupec)
                Uprava.Add(New DXGridSloupec("PRAJM", "Příjmení a" & vbCrLf & "jméno"))
                Uprava.Add(New DXGridSloupec("ULICE", "Ulice"))
                Uprava.Add(New DXGridSloupec("MESTO", "Město"))
                Uprava.Add(New DXGridSloupec("OSCIS", "Os. číslo"))
                Uprava.Add(New DXGridSloupec("NEOBEDY", "Péče", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("OBEDY", "Obědy", FormatType:="c"))
                ' The two-line header carries both signs in its text. The values are currency and
                ' right-aligned.
                Uprava.Add(New DXGridSloupec("VRATKA", "+Doplatek" & vbCrLf & "-Vratka", FormatType:="c", HorzAlignment:=HorzAlignment.Far))
                Uprava.Add(New DXGridSloupec("STRAVA", "Stravné", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("FAKULTATIVNI", "Fakultativní", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("Celkem", "Celkem", FormatType:="c"))
                Uprava.Add(New DXGridSloupec("MUZEPLATIT", "Může" & vbCrLf & "platit", FormatType:="c", HorzAlignment:=HorzAlignment.Center))
                Uprava.Add(New DXGridSloupec("BUDEPLATIT", "Bude" & vbCrLf & "platit", FormatType:="c", HorzAlignment:=HorzAlignment.Center))

                Uprava.Add(New DXGridSloupec("ZPUSOBUHRADY", "Způsob" & vbCrLf & "platby"))
                Uprava.Add(New DXGridSloupec("NAZEVOKRSKU", "Okrsek"))
                Uprava.Add(New DXGridSloupec("ZAPLACENO", "Zaplaceno"))
                Uprava.Add(New DXGridSloupec("NAZEVTRASY", "Trasa-pořadí"))
                Uprava.Add(New DXGridSloupec("OBEC", "Obecní úřad"))
                Uprava.Add(New DXGridSloupec("POZNAMKA", "Poznámka"))
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)

                lblSoucet.Text = SectiSloupec(grdTabulkaView, "BUDEPLATIT").ToString("C")

                modDevExpress.CreateGridColumnBarevneKolecko(grdTabulkaView, "NAZEVOKRSKU", "OKRSEK_BARVA", False)
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "NAZEVTRASY", "TRASA_BARVA", False)
                grdTabulkaView.BestFitColumns()
                ' Same month logic as the forward title, with a suffix for refunds added before
                ' the count.
                Me.Text = $"Platba za úkony - ({_Filtr.Mesic:MMMM} {_Filtr.Mesic:yyyy}) a obědy ({DateAdd(DateInterval.Month, 1, _Filtr.Mesic):MMMM} {DateAdd(DateInterval.Month, 1, _Filtr.Mesic):yyyy}) a vratky - ({PocetRadku()})"

            Case TypAgendy.Pracovnici
                Dim _Filtr = DirectCast(Filtr, PracovnikFiltr)
                ' Status, Skupina1 and Skupina2 are the only filter values.
                Dim pracovnici = MyContext.SpPS9SeznamPracovniku(_Filtr.Status, _Filtr.Skupina1, _Filtr.Skupina2)
                ' ANONYM and PSEUDO are helpers. TRASA_BARVA colours the car marker on
                ' OběDy_PracovišTě.
                modDevExpress.NatahniDataDXGrid(grdTabulka, pracovnici, myuserSettings, {"ANONYM", "PSEUDO", "TRASA_BARVA"})

                ' Barva is its own colour source, so True is passed. This list uses the RIP circle
                ' variant for Barva, while Okrsky, Ukony and Pece2023 use the plain one.
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "Barva", "Barva", True)
                modDevExpress.CreateGridColumnPojistovny(grdTabulkaView, "PojišťOvna")
                modDevExpress.CreateGridColumnTrueFalse(grdTabulkaView, "VYKAZ_MPSV")
                modDevExpress.CreateGridColumnBarevneAuto(grdTabulkaView, "OběDy_PracovišTě", "TRASA_BARVA", False)

                grdTabulkaView.Columns("VYKAZ_MPSV").Caption = "MPSV"
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Pracovníci - ({PocetRadku()})"

            Case TypAgendy.Smeny
                Dim _Filtr = DirectCast(Filtr, OdpracFiltr)
                ' Both bounds come from the one Mesic value: the start from mod9.Prvniho and the
                ' end from mod9.PosledniSekunda for Mesic's month and year.
                Dim prvniho = mod9.Prvniho(_Filtr.Mesic)
                Dim posledniho = mod9.PosledniSekunda(_Filtr.Mesic.Month, _Filtr.Mesic.Year)
                Dim tabulka = MyContext.Spps9SeznamOdprac(prvniho, posledniho)
                ' Nine helpers, among them LAT_OD, LNG_OD, LAT_DO and LNG_DO. GPS_OD and GPS_DO
                ' are not helpers, and they get captions and hyperlink editors below.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, {"PRACOVNIK_ID", "SONESV", "NEODPRAC", "TYP", "PRACOVNIK_BARVA", "LAT_OD", "LNG_OD", "LAT_DO", "LNG_DO"}, True)

                ' The in/out arrow marker gets True for DatumOd and False for DatumDo.
                modDevExpress.CreateGridColumnSipkaInOut(grdTabulkaView, "DatumOd", True)
                modDevExpress.CreateGridColumnSipkaInOut(grdTabulkaView, "DatumDo", False)
                modDevExpress.CreateGridColumnZamek3(grdTabulkaView, "ZAMEK")
                modDevExpress.CreateGridColumnBarevneKoleckoRIP(grdTabulkaView, "PříJmeníAJméNo", "PRACOVNIK_BARVA", False)
                grdTabulkaView.BestFitColumns()
                ' These captions are set after BestFitColumns, so the fitted widths were measured
                ' before the renames.
                grdTabulkaView.Columns("ZAMEK").Caption = "Uzamknuto"
                grdTabulkaView.Columns("GPS_OD").Caption = "GPS od"
                grdTabulkaView.Columns("GPS_DO").Caption = "GPS do"

                ' Editors assigned as ColumnEdit are added to the grid's RepositoryItems first.
                grdTabulka.RepositoryItems.Add(hyperlinkEdit)
                grdTabulka.RepositoryItems.Add(textEdit)

                ' Both GPS columns share the one hyperlinkEdit instance, so a setting changed on
                ' it affects both.
                grdTabulkaView.Columns("GPS_OD").ColumnEdit = hyperlinkEdit
                grdTabulkaView.Columns("GPS_DO").ColumnEdit = hyperlinkEdit

                Me.Text = $"Směny - ({PocetRadku()})"

            Case TypAgendy.SmenyZamek
                Dim tabulka = MyContext.SpSeznamOdpracUzaverky()
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Uzávěrky docházky - ({PocetRadku()})"

            Case TypAgendy.PlanKlienti
                Dim _Filtr = DirectCast(Filtr, PlanKlientiFiltr)
                ' Five filter values and DatumOd, then a literal 7. The loops below build exactly
                ' seven days of columns, so the two numbers must match.
                Dim tabulka = MyContext.SpSeznamPlanKlientuCastiDne(_Filtr.Status, _Filtr.okrsek, _Filtr.Klicovy, _Filtr.Pecovatelka, _Filtr.Trasavs, _Filtr.Donator, _Filtr.DatumOd, 7)

                ' These 63 helper fields (7 days × 3 parts × 3 fields, e.g. DEN1_RANO,
                ' PRACOVNIK1_RANO, POCET1_RANO) go to the load call. The displayed DENn_part_TEXT
                ' columns are built separately below and are not in this list.
                Dim loading As New List(Of String)
                ' The array order sets the column order within each day: RANO, then POLEDNE, then
                ' VECER.
                Dim cast_dne() As String = {"RANO", "POLEDNE", "VECER"}
                ' den runs from 1 to 7, so the names go from DEN1_RANO to DEN7_VECER.
                For den = 1 To 7
                    For Each cast In cast_dne
                        loading.Add($"DEN{den}_{cast}")
                        loading.Add($"PRACOVNIK{den}_{cast}")
                        loading.Add($"POCET{den}_{cast}")
                    Next
                Next


                ' The list becomes an array, the form the helper parameter takes in every other
                ' branch.
                modDevExpress.NatahniDataDXGrid(grdTabulka, tabulka, myuserSettings, loading.ToArray())

                Dim Uprava As New List(Of DXGridSloupec)
                ' PRAJM and ADRESA come first in the rename list. The loop then appends twenty-one
                ' day columns.
                Uprava.Add(New DXGridSloupec("PRAJM", "Klient"))
                Uprava.Add(New DXGridSloupec("ADRESA", "Adresa"))

                ' Two separate counters give alternating shading: iklient counts days for which
                ' modul.JeSoNeSv is true, ipoc counts all other days. Each group alternates within
                ' itself, so two such days in a row still get different shades. For example, if
                ' days 6 and 7 both pass the test, day 6 gets the base colour and day 7 the darker
                ' one.
                Dim ipoc As Integer = 0
                Dim iklient As Integer = 0

                ' For each day, the three part columns each get a caption and a shade, and a bold
                ' header when the day is today.
                For den = 1 To 7
                    For Each cast In cast_dne
                        Dim sFiedName = $"DEN{den}_{cast}_TEXT"
                        ' den 1 gives DatumOd itself and den 7 gives DatumOd plus six days,
                        ' keeping any time of day DatumOd carries.
                        Dim dati = DateAdd(DateInterval.Day, den - 1, _Filtr.DatumOd)
                        Dim sText As String = ""
                        Select Case cast
                            ' ddd is the culture's short weekday name and dd.MM.yy a two-digit
                            ' day, month and year. vbCrLf moves the part of day to a second header
                            ' line.
                            Case "RANO" : sText = $"{dati:ddd} {dati:dd.MM.yy}{vbCrLf}dopoledne"
                            Case "POLEDNE" : sText = $"{dati:ddd} {dati:dd.MM.yy}{vbCrLf}poledne"
                            Case "VECER" : sText = $"{dati:ddd} {dati:dd.MM.yy}{vbCrLf}odpoledne"
                        End Select
                        ' multiline:=True lets the two-line caption show both lines.
                        Uprava.Add(New DXGridSloupec(sFiedName, sText, HorzAlignment:=HorzAlignment.Center, multiline:=True))

                        ' The test uses only the day, not the part, so all three parts of one day
                        ' take the same branch.
                        If modul.JeSoNeSv(dati) Then
                            If iklient Mod 2 = 0 Then
                                ' Even iklient values give the colour at its own strength; odd
                                ' ones give the darker variant below.
                                Dim clr = modul.ZaznamDulezitost4Color
                                ' Columns(sFiedName) returns Nothing for a field the procedure did
                                ' not return, so every DENn_part_TEXT column must exist in the
                                ' result. An alpha of 125 keeps the fill half transparent.
                                grdTabulkaView.Columns(sFiedName).AppearanceCell.BackColor = Color.FromArgb(125, clr.R, clr.G, clr.B)
                            Else
                                Dim clr = modul.ZaznamDulezitost4Color
                                ' Color.FromArgb throws ArgumentException for any component below
                                ' 0, so ZaznamDulezitost4Color must have R of at least 20 and G
                                ' and B of at least 30 for this darker variant of the shade.
                                grdTabulkaView.Columns(sFiedName).AppearanceCell.BackColor = Color.FromArgb(125, clr.R - 20, clr.G - 30, clr.B - 30)
                            End If
                        Else
                            ' Other days alternate between translucent white and translucent light
                            ' grey (220, 220, 220).
                            If ipoc Mod 2 = 0 Then
                                ' FromArgb with three values gives an opaque colour. The next line
                                ' rebuilds it with alpha 125.
                                Dim clr = System.Drawing.Color.FromArgb(255, 255, 255)
                                grdTabulkaView.Columns(sFiedName).AppearanceCell.BackColor = Color.FromArgb(125, clr.R, clr.G, clr.B)
                            Else
                                Dim clr = System.Drawing.Color.FromArgb(220, 220, 220)
                                grdTabulkaView.Columns(sFiedName).AppearanceCell.BackColor = Color.FromArgb(125, clr.R, clr.G, clr.B)
                            End If
                        End If

                        ' Equality with Date.Today only holds when _Filtr.DatumOd has no time
                        ' part. DateAdd keeps any time of day, so a DatumOd with a time never
                        ' bolds any header.
                        If dati = Date.Today Then
                            ' The Font constructor with a prototype and a style gives a bold copy
                            ' of the current header font.
                            grdTabulkaView.Columns(sFiedName).AppearanceHeader.Font = New Font(grdTabulkaView.Columns(sFiedName).AppearanceHeader.Font, FontStyle.Bold)
                        End If

                    Next
                    ' The counters move once per day, after all three part columns, so the
                    ' morning, noon and evening columns of one day always share a shade. The test
                    ' must stay the same as the one inside the loop, or the shading drifts from
                    ' the day it marks.
                    If modul.JeSoNeSv(DateAdd(DateInterval.Day, den - 1, _Filtr.DatumOd)) Then
                        iklient += 1
                    Else
                        ipoc += 1
                    End If
                Next
                ' The captions, including all day columns, are applied after the shading loop has
                ' run.
                modDevExpress.UpravSloupceDXGrid(grdTabulka, Uprava)
                grdTabulkaView.BestFitColumns()
                Me.Text = $"Plán klientů - ({PocetRadku()})"

        End Select

        ' The saved layout is restored after all code-set captions, formats and markers, so a
        ' user's stored layout overrides them.
        NastavBarvicky()
        LoadLayout()

        ' These adjustments run after LoadLayout, so they take effect whatever the saved layout
        ' says.
        Select Case Agenda
            Case TypAgendy.Klienti
                ' Columns("...") returns Nothing when the field is absent, hence the check. The
                ' raw PnP value is hidden because STUPEN2 is shown under the caption "PnP".
                If grdTabulkaView.Columns("PnP") IsNot Nothing Then
                    grdTabulkaView.Columns("PnP").Visible = False
                End If
            Case TypAgendy.Pece2023
                ' Cell merging is turned off after the layout load, so a saved layout cannot
                ' enable it for this list.
                grdTabulkaView.OptionsView.AllowCellMerge = False

            Case TypAgendy.Smeny
                ' The summary is added inside BeginInit/EndInit, and ShowFooter is needed for it
                ' to appear. "{0:0.##}" shows at most two decimals: 8 hours gives "8", 7.456 gives
                ' "7.46".
                grdTabulkaView.BeginInit()
                ' The Hodin field must be in the Smeny result. The summary is added on every Smeny
                ' load.
                modDevExpress.PridejSummaryRow(grdTabulkaView, "Hodin", "{0:0.##}")
                grdTabulkaView.OptionsView.ShowFooter = True
                grdTabulkaView.EndInit()
            Case TypAgendy.Zavislost
                ' The raw Stupeň field gives way to STUPEN2, which carries the caption "Stupeň".
                If grdTabulkaView.Columns("Stupeň") IsNot Nothing Then
                    grdTabulkaView.Columns("Stupeň").Visible = False
                End If
            Case TypAgendy.PlanKlienti
                ' Matches DEN, a single digit, then _part_TEXT. One digit is enough because days
                ' run only from 1 to 7. Refitting after LoadLayout replaces any stored widths of
                ' the day columns.
                Dim r1 As New Regex("^DEN\d_\w+_TEXT")
                ' The loop walks every column of the view, including any the layout step affected.
                For Each col As GridColumn In grdTabulkaView.Columns
                    If r1.IsMatch(col.FieldName) Then
                        ' Only matching day columns are refitted. PRAJM and ADRESA keep the widths
                        ' from the layout.
                        col.BestFit()
                    End If
                Next

        End Select

        ' AndAlso short-circuits, so the column lookup runs only for the meals list. If PRACOVNIK
        ' is missing, nothing changes.
        If Agenda = TypAgendy.Obedy AndAlso grdTabulkaView.Columns("PRACOVNIK") IsNot Nothing Then
            ' VisibleIndex -1 hides the column. It is set after LoadLayout so a saved layout
            ' cannot bring it back.
            grdTabulkaView.Columns("PRACOVNIK").VisibleIndex = -1
        End If

        ' Closes the bracket opened by BeginInitDXGrid after all column changes, including the
        ' post-layout overrides.
        modDevExpress.EndInitDXGrid(Me.grdTabulka)

        ' This third Select runs after EndInitDXGrid. Only the care list has work here.
        Select Case Agenda
            Case TypAgendy.Pece2023
                ' Filtr is cast again because the earlier _Filtr existed only inside its own Case
                ' block.
                Dim _Filtr = DirectCast(Filtr, PeceFiltr)
                ' These run only after EndInitDXGrid, once the grid is fully set up, and use the
                ' same period as the loaded care list.
                Call PridejSloupce80Hodin(_Filtr.prvniho, _Filtr.posledniho)
                ' Runs after PridejSloupce80Hodin, with the same two period bounds.
                Call StartThreadZamky(_Filtr.prvniho, _Filtr.posledniho)
        End Select

    End Sub

End Class
