' Builds the yearly 2016 report of a social service's clients and writes it as one XML file in the
' user's Documents folder. The configured service code picks one stored-procedure query and one
' service type. Each returned row becomes a user card that holds the client's sex, birth year,
' identifier and target-group code, plus the service's Terenni, Ambulantni or Pobytova parts.
' Optional values go through the XmlSerializer "Specified" convention, so an element is written
' only when its flag is True. After the cards, linked and free optional activities are added, and
' the whole VykazyImport tree is passed to ObjectToXML.
Imports System.IO
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraEditors
Imports PELVALIX.okpmodel

Partial Module modOKPoskytovatel

    ''' <summary>
    ''' Returns the FileInfo of the written file so the caller can open or send it. The whole export
    ''' is built in memory first and written once at the end, so an exception thrown while building
    ''' rows means no file is written.
    ''' </summary>
    Public Function Fill2016(myConfig As ZENTETRO) As System.IO.FileInfo
        ' This local variable shares its name with the parameter's type, but it is the
        ' VykazyImport root object that is finally serialized. It is a different object from
        ' myConfig.
        Dim ZENTETRO As New VykazyImport
        ' This one data context serves every stored-procedure call below and is also passed to
        ' CreateObdobiKlient. All reads in the export therefore go through the same connection
        ' settings.
        Dim d As DDataContext = mod9.GetContext(False)
        Dim HLAVICKA As New Hlavicka
        ' Now is local time, so the header shows when the export was generated on this machine and
        ' not the reporting year.
        HLAVICKA.DatumACasVytvoreni = Now
        ' Major and Minor are joined with no separator, so version 3.12 gives "PelvaLix(312) ZenteTro
        ' Export", and 31.2 gives the same text.
        HLAVICKA.Popis = String.Format("PelvaLix({0}{1}) ZenteTro Export", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        ' The reporting year is fixed at 2016 here. It is reused as the year argument of
        ' CreateObdobiKlient and as the last part of the output file name, so changing it here
        ' changes both.
        HLAVICKA.RokVykazu = 2016
        HLAVICKA.VerzeImportu = 1
        ' The header is attached before any cards are built; it does not depend on the query
        ' results.
        ZENTETRO.Hlavicka = HLAVICKA

        Dim KartyUzivateluSluzby As New KartyUzivateluSluzby
        ' Both branches assign the same configuration value, so the service identifier does not
        ' depend on IsIDE.
        If modStart.IsIDE Then
            KartyUzivateluSluzby.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        Else
            KartyUzivateluSluzby.IdentifikatorSluzby = myConfig.IDENTIFIKATORSLUZBY
        End If
        ' Collects one card per query row across whichever case runs; it is turned into an array
        ' only after the Select Case. Each case adds a new card to this list before filling it,
        ' which works because the list keeps the card object itself and later assignments show up
        ' in it.
        Dim KartyUzivateluSluzbyKartaUzivateleList As New List(Of KartyUzivateluSluzbyKartaUzivatele)

        ' The service code decides which stored procedure is read and which service class is
        ' built. Every case repeats the same user block (sex, identifier, birth year, target
        ' group) and differs only in the service part. An unknown code adds no cards.
        Select Case myConfig.OKPSLUZBA
            ' Code 8 builds an OdlehcovaciSluzby record that can carry all three forms at once:
            ' Terenni, Ambulantni and Pobytova.
            Case 8

                ' ToList runs the procedure once and holds all rows in memory, so the loop does
                ' not keep a reader open while CreateObdobiKlient runs further queries on the same
                ' context.
                Dim MyResult = d.SpMPSV2016ODL.ToList
                For Each Zaznam In MyResult
                    Dim KartyUzivateluSluzbyKartaUzivatele As New KartyUzivateluSluzbyKartaUzivatele
                    KartyUzivateluSluzbyKartaUzivateleList.Add(KartyUzivateluSluzbyKartaUzivatele)
                    Dim KartaUzivateleItem As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                    ' Only a MUZ value that tests True gives M; every other value, including
                    ' False, is reported as F.
                    If Zaznam.MUZ Then
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.M
                    Else
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.F
                    End If
                    ' Sex, birth year and target group are always marked as specified, so they
                    ' always appear in the output for every card.
                    KartaUzivateleItem.PohlaviSpecified = True
                    ' OSCIS is read through Value without a check, so a row with no personal
                    ' number throws InvalidOperationException here and stops the whole export.
                    ' Only code 15 checks first and reports the client by name.
                    KartaUzivateleItem.IdentifikatorUzivatele = CStr(Zaznam.OSCIS.Value)
                    ' Only the year of the birth date is exported, for example 3 May 1942 gives
                    ' 1942. A missing birth date throws here, as with OSCIS.
                    KartaUzivateleItem.RokNarozeni = CType(Zaznam.Narozendne.Value.Year(), UShort)
                    KartaUzivateleItem.RokNarozeniSpecified = True
                    ' The target-group code is converted to UShort, so a missing value throws and
                    ' a value outside 0 to 65535 throws OverflowException.
                    KartaUzivateleItem.KodCiloveSkupiny = CType(Zaznam.OKPCILOVA.Value, UShort)
                    KartaUzivateleItem.KodCiloveSkupinySpecified = True
                    KartyUzivateluSluzbyKartaUzivatele.Uzivatel = KartaUzivateleItem

                    Dim OdlehcovaciSluzby As New OdlehcovaciSluzby
                    ' kodDruhuSluzby copies the configured code, which in this branch is always 8.
                    OdlehcovaciSluzby.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UShort)

                    ' All three form objects are created for every row, but Terenni and Pobytova
                    ' are attached further down only if at least one of their flags was set.
                    Dim OdlehcovaciSluzbyTerenni As New OdlehcovaciSluzbyTerenni
                    Dim OdlehcovaciSluzbyAmbulantni As New OdlehcovaciSluzbyAmbulantni
                    Dim OdlehcovaciSluzbyPobytova As New OdlehcovaciSluzbyPobytova

                    ' The day count goes only to the Ambulantni part. A missing value is left out,
                    ' while zero or a negative value is still written, unlike the hour and visit
                    ' counts below.
                    If Zaznam.Pocetdnu.HasValue Then
                        OdlehcovaciSluzbyAmbulantni.CelkovyPocetDni = CType(Zaznam.Pocetdnu.Value, Decimal)
                        OdlehcovaciSluzbyAmbulantni.CelkovyPocetDniSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.CelkovyPocetDniSpecified = False
                    End If

                    ' Hours and visits follow one rule: a value greater than zero is copied and
                    ' marked specified, and null, zero or negative values are left out. For
                    ' example, Hodinterennich = 0 and Hodinambulantnich = 6 writes Ambulantni
                    ' hours 6 and no Terenni hours.
                    If Zaznam.Hodinterennich.HasValue AndAlso Zaznam.Hodinterennich > 0 Then
                        OdlehcovaciSluzbyTerenni.CelkovyPocetHodin = Zaznam.Hodinterennich.Value
                        OdlehcovaciSluzbyTerenni.CelkovyPocetHodinSpecified = True
                    Else
                        OdlehcovaciSluzbyTerenni.CelkovyPocetHodinSpecified = False
                    End If
                    If Zaznam.Hodinambulantnich.HasValue AndAlso Zaznam.Hodinambulantnich > 0 Then
                        OdlehcovaciSluzbyAmbulantni.CelkovyPocetHodin = Zaznam.Hodinambulantnich.Value
                        OdlehcovaciSluzbyAmbulantni.CelkovyPocetHodinSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.CelkovyPocetHodinSpecified = False
                    End If
                    If Zaznam.Hodinpobytovych.HasValue AndAlso Zaznam.Hodinpobytovych > 0 Then
                        OdlehcovaciSluzbyPobytova.CelkovyPocetHodin = Zaznam.Hodinpobytovych.Value
                        OdlehcovaciSluzbyPobytova.CelkovyPocetHodinSpecified = True
                    Else
                        OdlehcovaciSluzbyPobytova.CelkovyPocetHodinSpecified = False
                    End If

                    ' Visit counts become UInteger. The greater-than-zero test before the
                    ' conversion keeps negative values out.
                    If Zaznam.Navstevterennich.HasValue AndAlso Zaznam.Navstevterennich > 0 Then
                        OdlehcovaciSluzbyTerenni.PocetSetkani = CType(Zaznam.Navstevterennich.Value, UInteger)
                        OdlehcovaciSluzbyTerenni.PocetSetkaniSpecified = True
                    Else
                        OdlehcovaciSluzbyTerenni.PocetSetkaniSpecified = False
                    End If

                    If Zaznam.Navstevambulantnich.HasValue AndAlso Zaznam.Navstevambulantnich > 0 Then
                        OdlehcovaciSluzbyAmbulantni.PocetSetkani = CType(Zaznam.Navstevambulantnich.Value, UInteger)
                        OdlehcovaciSluzbyAmbulantni.PocetSetkaniSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.PocetSetkaniSpecified = False
                    End If
                    If Zaznam.Navstevpobytovych.HasValue AndAlso Zaznam.Navstevpobytovych > 0 Then
                        OdlehcovaciSluzbyPobytova.PocetSetkani = CType(Zaznam.Navstevpobytovych.Value, UInteger)
                        OdlehcovaciSluzbyPobytova.PocetSetkaniSpecified = True
                    Else
                        OdlehcovaciSluzbyPobytova.PocetSetkaniSpecified = False
                    End If

                    ' Meals are reported only for the Ambulantni form in this service. A positive
                    ' count becomes the flag A.
                    If Zaznam.Mastravu.HasValue AndAlso Zaznam.Mastravu > 0 Then
                        OdlehcovaciSluzbyAmbulantni.PoskytStravy = AnoNeTyp.A
                        OdlehcovaciSluzbyAmbulantni.PoskytStravySpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.PoskytStravySpecified = False
                    End If

                    ' The activity flags turn a positive count into A. When the count is missing
                    ' or not positive the element is left out completely; N is never written for
                    ' these flags.
                    If Zaznam.Beznapeceterennich.HasValue AndAlso Zaznam.Beznapeceterennich > 0 Then
                        OdlehcovaciSluzbyTerenni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                        OdlehcovaciSluzbyTerenni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        OdlehcovaciSluzbyTerenni.PomocUkonPeceVlOsobaSpecified = False
                    End If
                    If Zaznam.Beznapeceambulantnich.HasValue AndAlso Zaznam.Beznapeceambulantnich > 0 Then
                        OdlehcovaciSluzbyAmbulantni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                        OdlehcovaciSluzbyAmbulantni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.PomocUkonPeceVlOsobaSpecified = False
                    End If
                    If Zaznam.Beznapecepobytovych.HasValue AndAlso Zaznam.Beznapecepobytovych > 0 Then
                        OdlehcovaciSluzbyPobytova.PomocUkonPeceVlOsoba = AnoNeTyp.A
                        OdlehcovaciSluzbyPobytova.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        OdlehcovaciSluzbyPobytova.PomocUkonPeceVlOsobaSpecified = False
                    End If

                    ' Hygiene is checked separately for each form, so one client can be marked for
                    ' Terenni but not Pobytova in the same card.
                    If Zaznam.Hygienaterennich.HasValue AndAlso Zaznam.Hygienaterennich > 0 Then
                        OdlehcovaciSluzbyTerenni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        OdlehcovaciSluzbyTerenni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        OdlehcovaciSluzbyTerenni.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Zaznam.Hygienaambulantnich.HasValue AndAlso Zaznam.Hygienaambulantnich > 0 Then
                        OdlehcovaciSluzbyAmbulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        OdlehcovaciSluzbyAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Zaznam.Hygienapobytovych.HasValue AndAlso Zaznam.Hygienapobytovych > 0 Then
                        OdlehcovaciSluzbyPobytova.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        OdlehcovaciSluzbyPobytova.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        OdlehcovaciSluzbyPobytova.PomocOsHygienPoskPodminekSpecified = False
                    End If

                    ' The field names differ between forms here (Kontaktspterennich,
                    ' Kontaktspambulantnich, Kontaktpobytovych); renaming a query column needs the
                    ' matching line changed.
                    If Zaznam.Kontaktspterennich.HasValue AndAlso Zaznam.Kontaktspterennich > 0 Then
                        OdlehcovaciSluzbyTerenni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        OdlehcovaciSluzbyTerenni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        OdlehcovaciSluzbyTerenni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Zaznam.Kontaktspambulantnich.HasValue AndAlso Zaznam.Kontaktspambulantnich > 0 Then
                        OdlehcovaciSluzbyAmbulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        OdlehcovaciSluzbyAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Zaznam.Kontaktpobytovych.HasValue AndAlso Zaznam.Kontaktpobytovych > 0 Then
                        OdlehcovaciSluzbyPobytova.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        OdlehcovaciSluzbyPobytova.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        OdlehcovaciSluzbyPobytova.ZprostredKontaktSpolProstrANSpecified = False
                    End If


                    ' Educational activities follow the same positive-count rule, once per form.
                    If Zaznam.Vychovneterennich.HasValue AndAlso Zaznam.Vychovneterennich > 0 Then
                        OdlehcovaciSluzbyTerenni.VychVzdelAktCinnosti = AnoNeTyp.A
                        OdlehcovaciSluzbyTerenni.VychVzdelAktCinnostiSpecified = True
                    Else
                        OdlehcovaciSluzbyTerenni.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Zaznam.Vychovneambulantnich.HasValue AndAlso Zaznam.Vychovneambulantnich > 0 Then
                        OdlehcovaciSluzbyAmbulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                        OdlehcovaciSluzbyAmbulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Zaznam.Vychovnepobytovych.HasValue AndAlso Zaznam.Vychovnepobytovych > 0 Then
                        OdlehcovaciSluzbyPobytova.VychVzdelAktCinnosti = AnoNeTyp.A
                        OdlehcovaciSluzbyPobytova.VychVzdelAktCinnostiSpecified = True
                    Else
                        OdlehcovaciSluzbyPobytova.VychVzdelAktCinnostiSpecified = False
                    End If
                    ' Help with rights and interests follows the same positive-count rule, once
                    ' per form.
                    If Zaznam.Pravazajmyterennich.HasValue AndAlso Zaznam.Pravazajmyterennich > 0 Then
                        OdlehcovaciSluzbyTerenni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        OdlehcovaciSluzbyTerenni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        OdlehcovaciSluzbyTerenni.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Zaznam.Pravazajmyambulantnich.HasValue AndAlso Zaznam.Pravazajmyambulantnich > 0 Then
                        OdlehcovaciSluzbyAmbulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        OdlehcovaciSluzbyAmbulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Zaznam.Pravazajmypobytovych.HasValue AndAlso Zaznam.Pravazajmypobytovych > 0 Then
                        OdlehcovaciSluzbyPobytova.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        OdlehcovaciSluzbyPobytova.PomocUplPravZajmuAJANSpecified = True
                    Else
                        OdlehcovaciSluzbyPobytova.PomocUplPravZajmuAJANSpecified = False
                    End If

                    ' Therapeutic activities follow the same positive-count rule, once per form.
                    If Zaznam.Terapeuticketerennich.HasValue AndAlso Zaznam.Terapeuticketerennich > 0 Then
                        OdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        OdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        OdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostANSpecified = False
                    End If
                    If Zaznam.Terapeutickeambulantnich.HasValue AndAlso Zaznam.Terapeutickeambulantnich > 0 Then
                        OdlehcovaciSluzbyAmbulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        OdlehcovaciSluzbyAmbulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        OdlehcovaciSluzbyAmbulantni.SocialneTerapeutCinnostANSpecified = False
                    End If
                    If Zaznam.Terapeutickepobytovych.HasValue AndAlso Zaznam.Terapeutickepobytovych > 0 Then
                        OdlehcovaciSluzbyPobytova.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        OdlehcovaciSluzbyPobytova.SocialneTerapeutCinnostANSpecified = True
                    Else
                        OdlehcovaciSluzbyPobytova.SocialneTerapeutCinnostANSpecified = False
                    End If

                    ' The form codes are fixed: Terenni 3, Ambulantni 2, Pobytova 1. The other
                    ' services in this method use the same codes for the same forms.
                    OdlehcovaciSluzbyTerenni.kodFormy = 3
                    OdlehcovaciSluzbyAmbulantni.kodFormy = 2
                    OdlehcovaciSluzbyPobytova.kodFormy = 1

                    ' The period list is always filled for the Pobytova part. It is not one of the
                    ' Specified flags tested below, so a client with periods but no positive
                    ' residential hours, visits or activities still gets no Pobytova element.
                    OdlehcovaciSluzbyPobytova.Obdobi = CreateObdobiKlient(d, Zaznam.ID.Value, HLAVICKA.RokVykazu)

                    ' Terenni is attached only if any of its Specified flags is True.
                    ' PomocPriZajistStravySpecified and PoskytStravySpecified are never assigned
                    ' for Terenni in this method, so they keep whatever value the object starts
                    ' with. A row with only ambulatory data leaves Terenni out.
                    If OdlehcovaciSluzbyTerenni.CelkovyPocetHodinSpecified Or _
                        OdlehcovaciSluzbyTerenni.PocetSetkaniSpecified Or _
                        OdlehcovaciSluzbyTerenni.PomocOsHygienPoskPodminekSpecified Or _
                        OdlehcovaciSluzbyTerenni.PomocPriZajistStravySpecified Or _
                        OdlehcovaciSluzbyTerenni.PomocUkonPeceVlOsobaSpecified Or _
                        OdlehcovaciSluzbyTerenni.PomocUplPravZajmuAJANSpecified Or _
                        OdlehcovaciSluzbyTerenni.PoskytStravySpecified Or _
                        OdlehcovaciSluzbyTerenni.PoskytStravySpecified Or _
                        OdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostANSpecified Or _
                        OdlehcovaciSluzbyTerenni.SocialneTerapeutCinnostANSpecified Or _
                        OdlehcovaciSluzbyTerenni.VychVzdelAktCinnostiSpecified Or _
                        OdlehcovaciSluzbyTerenni.ZprostredKontaktSpolProstrANSpecified _
                    Then
                        OdlehcovaciSluzby.Terenni = OdlehcovaciSluzbyTerenni
                    End If
                    ' The Pobytova part uses the same test as Terenni. For example,
                    ' Hodinpobytovych = 24 alone sets CelkovyPocetHodinSpecified and attaches the
                    ' part together with its periods.
                    If OdlehcovaciSluzbyPobytova.CelkovyPocetHodinSpecified Or _
                        OdlehcovaciSluzbyPobytova.PocetSetkaniSpecified Or _
                        OdlehcovaciSluzbyPobytova.PomocOsHygienPoskPodminekSpecified Or _
                        OdlehcovaciSluzbyPobytova.PomocPriZajistStravySpecified Or _
                        OdlehcovaciSluzbyPobytova.PomocUkonPeceVlOsobaSpecified Or _
                        OdlehcovaciSluzbyPobytova.PomocUplPravZajmuAJANSpecified Or _
                        OdlehcovaciSluzbyPobytova.PoskytStravySpecified Or _
                        OdlehcovaciSluzbyPobytova.PoskytStravySpecified Or _
                        OdlehcovaciSluzbyPobytova.SocialneTerapeutCinnostANSpecified Or _
                        OdlehcovaciSluzbyPobytova.SocialneTerapeutCinnostANSpecified Or _
                        OdlehcovaciSluzbyPobytova.VychVzdelAktCinnostiSpecified Or _
                        OdlehcovaciSluzbyPobytova.ZprostredKontaktSpolProstrANSpecified _
                    Then
                        OdlehcovaciSluzby.Pobytova = OdlehcovaciSluzbyPobytova
                    End If
                    ' Unlike the other two forms, the Ambulantni part is attached without any
                    ' test, so every card for code 8 has it, even if it carries only kodFormy 2.
                    OdlehcovaciSluzby.Ambulantni = OdlehcovaciSluzbyAmbulantni
                    ' Item holds the service object for this card; each case stores a different
                    ' service class here.
                    KartyUzivateluSluzbyKartaUzivatele.Item = OdlehcovaciSluzby
                Next

            ' Code 10 builds a DenniStacionar with only an Ambulantni part. Unlike code 8, every
            ' field here is tested only with HasValue, so a stored value of zero still gives A or
            ' is still written.
            Case 10
                Dim MyResult = d.SpMPSV2016DS.ToList
                For Each Zaznam In MyResult
                    Dim KartyUzivateluSluzbyKartaUzivatele As New KartyUzivateluSluzbyKartaUzivatele
                    KartyUzivateluSluzbyKartaUzivateleList.Add(KartyUzivateluSluzbyKartaUzivatele)
                    Dim KartaUzivateleItem As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If Zaznam.MUZ Then
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.M
                    Else
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.F
                    End If
                    KartaUzivateleItem.PohlaviSpecified = True
                    KartaUzivateleItem.IdentifikatorUzivatele = CStr(Zaznam.OSCIS.Value)
                    KartaUzivateleItem.RokNarozeni = CType(Zaznam.Narozendne.Value.Year(), UShort)
                    KartaUzivateleItem.RokNarozeniSpecified = True
                    KartaUzivateleItem.KodCiloveSkupiny = CType(Zaznam.OKPCILOVA.Value, UShort)
                    KartaUzivateleItem.KodCiloveSkupinySpecified = True
                    KartyUzivateluSluzbyKartaUzivatele.Uzivatel = KartaUzivateleItem

                    Dim ds As New DenniStacionar
                    ds.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UShort)
                    Dim DenniStacionarAmbulantni As New DenniStacionarAmbulantni
                    ' The day and hour counts are converted to Decimal and written whenever
                    ' present, including zero.
                    If Zaznam.Pocetdnu.HasValue Then
                        DenniStacionarAmbulantni.CelkovyPocetDni = CType(Zaznam.Pocetdnu.Value, Decimal)
                        DenniStacionarAmbulantni.CelkovyPocetDniSpecified = True
                    Else
                        DenniStacionarAmbulantni.CelkovyPocetDniSpecified = False
                    End If

                    If Zaznam.Hodinambulantnich.HasValue Then
                        DenniStacionarAmbulantni.CelkovyPocetHodin = CType(Zaznam.Hodinambulantnich.Value, Decimal)
                        DenniStacionarAmbulantni.CelkovyPocetHodinSpecified = True
                    Else
                        DenniStacionarAmbulantni.CelkovyPocetHodinSpecified = False
                    End If
                    If Zaznam.Beznapece.HasValue Then
                        DenniStacionarAmbulantni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                        DenniStacionarAmbulantni.PomocUkonPeceVlOsobaSpecified = True
                    Else
                        DenniStacionarAmbulantni.PomocUkonPeceVlOsoba = AnoNeTyp.A
                    End If
                    ' Each activity below is A when the column has any value and is left out when
                    ' it is null.
                    If Zaznam.Hygiena.HasValue Then
                        DenniStacionarAmbulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        DenniStacionarAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        DenniStacionarAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Zaznam.KontaktSP.HasValue Then
                        DenniStacionarAmbulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        DenniStacionarAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        DenniStacionarAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Zaznam.Vychovne.HasValue Then
                        DenniStacionarAmbulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                        DenniStacionarAmbulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        DenniStacionarAmbulantni.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Zaznam.Pravazajmy.HasValue Then
                        DenniStacionarAmbulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        DenniStacionarAmbulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        DenniStacionarAmbulantni.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Zaznam.Terapeuticke.HasValue Then
                        DenniStacionarAmbulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        DenniStacionarAmbulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        DenniStacionarAmbulantni.SocialneTerapeutCinnostANSpecified = False
                    End If
                    If Zaznam.Mastravu.HasValue Then
                        DenniStacionarAmbulantni.PoskytStravy = AnoNeTyp.A
                        DenniStacionarAmbulantni.PoskytStravySpecified = True
                    Else
                        DenniStacionarAmbulantni.PoskytStravySpecified = False
                    End If
                    ' The Ambulantni part and its form code 2 are always set, so every code-10
                    ' card has exactly one ambulatory part.
                    DenniStacionarAmbulantni.kodFormy = 2
                    ds.Ambulantni = DenniStacionarAmbulantni
                    KartyUzivateluSluzbyKartaUzivatele.Item = ds
                Next
            ' Code 9 builds a CentraDennichSluzeb the same way as code 10, except that it has no
            ' column for help with self-care.
            Case 9
                Dim MyResult = d.SpMPSV2016CDS.ToList
                For Each Zaznam In MyResult
                    Dim KartyUzivateluSluzbyKartaUzivatele As New KartyUzivateluSluzbyKartaUzivatele
                    KartyUzivateluSluzbyKartaUzivateleList.Add(KartyUzivateluSluzbyKartaUzivatele)
                    Dim KartaUzivateleItem As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If Zaznam.MUZ Then
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.M
                    Else
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.F
                    End If
                    KartaUzivateleItem.PohlaviSpecified = True
                    KartaUzivateleItem.IdentifikatorUzivatele = CStr(Zaznam.OSCIS.Value)
                    KartaUzivateleItem.RokNarozeni = CType(Zaznam.Narozendne.Value.Year(), UShort)
                    KartaUzivateleItem.RokNarozeniSpecified = True
                    KartaUzivateleItem.KodCiloveSkupiny = CType(Zaznam.OKPCILOVA.Value, UShort)
                    KartaUzivateleItem.KodCiloveSkupinySpecified = True
                    KartyUzivateluSluzbyKartaUzivatele.Uzivatel = KartaUzivateleItem
                    Dim CentraDennichSluzeb As New CentraDennichSluzeb
                    CentraDennichSluzeb.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UShort)
                    Dim CentraDennichSluzebAmbulantni As New CentraDennichSluzebAmbulantni
                    ' The same presence-only rule as code 10: a stored zero still counts, and only
                    ' null leaves the element out.
                    If Zaznam.Pocetdnu.HasValue Then
                        CentraDennichSluzebAmbulantni.CelkovyPocetDni = CType(Zaznam.Pocetdnu.Value, Decimal)
                        CentraDennichSluzebAmbulantni.CelkovyPocetDniSpecified = True
                    Else
                        CentraDennichSluzebAmbulantni.CelkovyPocetDniSpecified = False
                    End If

                    If Zaznam.Hodinambulantnich.HasValue Then
                        CentraDennichSluzebAmbulantni.CelkovyPocetHodin = CType(Zaznam.Hodinambulantnich.Value, Decimal)
                        CentraDennichSluzebAmbulantni.CelkovyPocetHodinSpecified = True
                    Else
                        CentraDennichSluzebAmbulantni.CelkovyPocetHodinSpecified = False
                    End If
                    If Zaznam.Hygiena.HasValue Then
                        CentraDennichSluzebAmbulantni.PomocOsHygienPoskPodminek = AnoNeTyp.A
                        CentraDennichSluzebAmbulantni.PomocOsHygienPoskPodminekSpecified = True
                    Else
                        CentraDennichSluzebAmbulantni.PomocOsHygienPoskPodminekSpecified = False
                    End If
                    If Zaznam.KontaktSP.HasValue Then
                        CentraDennichSluzebAmbulantni.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        CentraDennichSluzebAmbulantni.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        CentraDennichSluzebAmbulantni.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Zaznam.Vychovne.HasValue Then
                        CentraDennichSluzebAmbulantni.VychVzdelAktCinnosti = AnoNeTyp.A
                        CentraDennichSluzebAmbulantni.VychVzdelAktCinnostiSpecified = True
                    Else
                        CentraDennichSluzebAmbulantni.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Zaznam.Pravazajmy.HasValue Then
                        CentraDennichSluzebAmbulantni.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        CentraDennichSluzebAmbulantni.PomocUplPravZajmuAJANSpecified = True
                    Else
                        CentraDennichSluzebAmbulantni.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Zaznam.Terapeuticke.HasValue Then
                        CentraDennichSluzebAmbulantni.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        CentraDennichSluzebAmbulantni.SocialneTerapeutCinnostANSpecified = True
                    Else
                        CentraDennichSluzebAmbulantni.SocialneTerapeutCinnostANSpecified = False
                    End If
                    If Zaznam.Mastravu.HasValue Then
                        CentraDennichSluzebAmbulantni.PoskytStravy = AnoNeTyp.A
                        CentraDennichSluzebAmbulantni.PoskytStravySpecified = True
                    Else
                        CentraDennichSluzebAmbulantni.PoskytStravySpecified = False
                    End If
                    ' The form code and the Ambulantni part are always set, whatever the activity
                    ' columns hold.
                    CentraDennichSluzebAmbulantni.kodFormy = 2
                    CentraDennichSluzeb.Ambulantni = CentraDennichSluzebAmbulantni
                    KartyUzivateluSluzbyKartaUzivatele.Item = CentraDennichSluzeb
                Next

            ' Code 3 builds an OsobniAsistence with only a Terenni part that holds hours and
            ' visits.
            Case 3
                Dim MyResult = d.SpMPSV2016OA.ToList
                For Each Zaznam In MyResult
                    Dim KartyUzivateluSluzbyKartaUzivatele As New KartyUzivateluSluzbyKartaUzivatele
                    KartyUzivateluSluzbyKartaUzivateleList.Add(KartyUzivateluSluzbyKartaUzivatele)
                    Dim KartaUzivateleItem As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If Zaznam.MUZ Then
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.M
                    Else
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.F
                    End If
                    KartaUzivateleItem.PohlaviSpecified = True
                    KartaUzivateleItem.IdentifikatorUzivatele = CStr(Zaznam.OSCIS.Value)
                    KartaUzivateleItem.RokNarozeni = CType(Zaznam.Narozendne.Value.Year(), UShort)
                    KartaUzivateleItem.RokNarozeniSpecified = True
                    KartaUzivateleItem.KodCiloveSkupiny = CType(Zaznam.OKPCILOVA.Value, UShort)
                    KartaUzivateleItem.KodCiloveSkupinySpecified = True
                    KartyUzivateluSluzbyKartaUzivatele.Uzivatel = KartaUzivateleItem
                    Dim OsobniAsistence As New OsobniAsistence
                    OsobniAsistence.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UShort)
                    Dim OsobniAsistenceTerenni As New OsobniAsistenceTerenni
                    ' Hours and visits greater than zero are written; any other value is left out.
                    If Zaznam.Hodinterennich.HasValue AndAlso Zaznam.Hodinterennich > 0 Then
                        OsobniAsistenceTerenni.CelkovyPocetHodin = Zaznam.Hodinterennich.Value
                        OsobniAsistenceTerenni.CelkovyPocetHodinSpecified = True
                    Else
                        OsobniAsistenceTerenni.CelkovyPocetHodinSpecified = False
                    End If
                    If Zaznam.Navstevterennich.HasValue AndAlso Zaznam.Navstevterennich > 0 Then
                        OsobniAsistenceTerenni.PocetSetkani = CType(Zaznam.Navstevterennich.Value, UInteger)
                        OsobniAsistenceTerenni.PocetSetkaniSpecified = True
                    Else
                        OsobniAsistenceTerenni.PocetSetkaniSpecified = False
                    End If
                    OsobniAsistenceTerenni.kodFormy = 3
                    ' The Terenni part is attached even when both hours and visits were left out,
                    ' so each card has at least kodFormy 3.
                    OsobniAsistence.Terenni = OsobniAsistenceTerenni
                    KartyUzivateluSluzbyKartaUzivatele.Item = OsobniAsistence
                Next

            ' Code 4 builds a PecovatelskaSluzba from the generic SpMPSV2016 procedure. It always
            ' has a Terenni part and adds an Ambulantni part only when there is ambulatory
            ' activity.
            Case 4
                Dim MyResult = d.SpMPSV2016.ToList
                For Each Zaznam In MyResult
                    Dim KartyUzivateluSluzbyKartaUzivatele As New KartyUzivateluSluzbyKartaUzivatele
                    KartyUzivateluSluzbyKartaUzivateleList.Add(KartyUzivateluSluzbyKartaUzivatele)
                    Dim KartaUzivateleItem As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If Zaznam.MUZ Then
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.M
                    Else
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.F
                    End If
                    KartaUzivateleItem.PohlaviSpecified = True
                    KartaUzivateleItem.IdentifikatorUzivatele = CStr(Zaznam.OSCIS.Value)
                    KartaUzivateleItem.RokNarozeni = CType(Zaznam.Narozendne.Value.Year(), UShort)
                    KartaUzivateleItem.RokNarozeniSpecified = True
                    KartaUzivateleItem.KodCiloveSkupiny = CType(Zaznam.OKPCILOVA.Value, UShort)
                    KartaUzivateleItem.KodCiloveSkupinySpecified = True
                    KartyUzivateluSluzbyKartaUzivatele.Uzivatel = KartaUzivateleItem
                    Dim PecovatelskaSluzba As New PecovatelskaSluzba
                    PecovatelskaSluzba.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UShort)
                    ' Service without payment is always written, as A or N. The test is "not
                    ' zero", so a negative value also gives A, while null or zero gives N.
                    If Zaznam.Mapecizdarma.HasValue AndAlso Zaznam.Mapecizdarma <> 0 Then
                        PecovatelskaSluzba.PoskytSluzbyBezUhrady = AnoNeTyp.A
                    Else
                        PecovatelskaSluzba.PoskytSluzbyBezUhrady = AnoNeTyp.N
                    End If
                    PecovatelskaSluzba.PoskytSluzbyBezUhradySpecified = True
                    Dim PecovatelskaSluzbaTerenni As New PecovatelskaSluzbaTerenni
                    If Zaznam.Hodinterennich.HasValue AndAlso Zaznam.Hodinterennich > 0 Then
                        PecovatelskaSluzbaTerenni.CelkovyPocetHodin = Zaznam.Hodinterennich.Value
                        PecovatelskaSluzbaTerenni.CelkovyPocetHodinSpecified = True
                    Else
                        PecovatelskaSluzbaTerenni.CelkovyPocetHodinSpecified = False
                    End If
                    If Zaznam.Navstevterennich.HasValue AndAlso Zaznam.Navstevterennich > 0 Then
                        PecovatelskaSluzbaTerenni.PocetSetkani = CType(Zaznam.Navstevterennich.Value, UInteger)
                        PecovatelskaSluzbaTerenni.PocetSetkaniSpecified = True
                    Else
                        PecovatelskaSluzbaTerenni.PocetSetkaniSpecified = False
                    End If
                    ' Meals are also always written for Terenni, as A when Mastravu is present and
                    ' not zero, otherwise as N.
                    If Zaznam.Mastravu.HasValue AndAlso Zaznam.Mastravu <> 0 Then
                        PecovatelskaSluzbaTerenni.PoskytStravyPomocZajistStravy = AnoNeTyp.A
                    Else
                        PecovatelskaSluzbaTerenni.PoskytStravyPomocZajistStravy = AnoNeTyp.N
                    End If
                    PecovatelskaSluzbaTerenni.PoskytStravyPomocZajistStravySpecified = True
                    ' Laundry and large purchases follow the greater-than-zero rule and are left
                    ' out otherwise; large purchases are converted to UInteger.
                    If Zaznam.Pranizehleni.HasValue AndAlso Zaznam.Pranizehleni > 0 Then
                        PecovatelskaSluzbaTerenni.PraniZehleniDrobneOpravy = Zaznam.Pranizehleni.Value
                        PecovatelskaSluzbaTerenni.PraniZehleniDrobneOpravySpecified = True
                    Else
                        PecovatelskaSluzbaTerenni.PraniZehleniDrobneOpravySpecified = False
                    End If
                    If Zaznam.Velkynakup.HasValue AndAlso Zaznam.Velkynakup > 0 Then
                        PecovatelskaSluzbaTerenni.VelkeNakupy = CType(Zaznam.Velkynakup.Value, UInteger)
                        PecovatelskaSluzbaTerenni.VelkeNakupySpecified = True
                    Else
                        PecovatelskaSluzbaTerenni.VelkeNakupySpecified = False
                    End If
                    ' The Terenni part is attached with form code 3 for every code-4 client, even
                    ' when hours and visits were left out.
                    PecovatelskaSluzbaTerenni.kodFormy = 3
                    PecovatelskaSluzba.Terenni = PecovatelskaSluzbaTerenni
                    ' On a Nullable, IsNot Nothing tests the same thing as HasValue. The
                    ' Ambulantni part is created only when hours or visits are greater than zero,
                    ' so a client with zero ambulatory hours and visits has no Ambulantni element.
                    If (Zaznam.Hodinambulantnich IsNot Nothing AndAlso Zaznam.Hodinambulantnich > 0) OrElse (Zaznam.Navstevambulantnich IsNot Nothing AndAlso Zaznam.Navstevambulantnich > 0) Then
                        Dim PecovatelskaSluzbaAmbulantni As New PecovatelskaSluzbaAmbulantni
                        If Zaznam.Hodinambulantnich.HasValue AndAlso Zaznam.Hodinambulantnich > 0 Then
                            PecovatelskaSluzbaAmbulantni.CelkovyPocetHodin = Zaznam.Hodinambulantnich.Value
                            PecovatelskaSluzbaAmbulantni.CelkovyPocetHodinSpecified = True
                        Else
                            PecovatelskaSluzbaAmbulantni.CelkovyPocetHodinSpecified = False
                        End If
                        If Zaznam.Navstevambulantnich.HasValue AndAlso Zaznam.Navstevambulantnich > 0 Then
                            PecovatelskaSluzbaAmbulantni.PocetSetkani = CType(Zaznam.Navstevambulantnich.Value, UInteger)
                            PecovatelskaSluzbaAmbulantni.PocetSetkaniSpecified = True
                        Else
                            PecovatelskaSluzbaAmbulantni.PocetSetkaniSpecified = False
                        End If
                        PecovatelskaSluzbaAmbulantni.kodFormy = 2
                        PecovatelskaSluzba.Ambulantni = PecovatelskaSluzbaAmbulantni
                    End If
                    KartyUzivateluSluzbyKartaUzivatele.Item = PecovatelskaSluzba
                Next

            ' Code 15 builds a ChraneneBydleni with only a Pobytova part. It is the only case that
            ' checks the birth date and personal number before using them.
            Case 15 'Chráněné bydlení
                Dim MyResult = d.SpMPSV2016CHB.ToList
                For Each Zaznam In MyResult
                    Dim KartyUzivateluSluzbyKartaUzivatele As New KartyUzivateluSluzbyKartaUzivatele
                    KartyUzivateluSluzbyKartaUzivateleList.Add(KartyUzivateluSluzbyKartaUzivatele)
                    Dim KartaUzivateleItem As New KartyUzivateluSluzbyKartaUzivateleUzivatel
                    If Zaznam.MUZ Then
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.M
                    Else
                        KartaUzivateleItem.Pohlavi = PohlaviTyp.F
                    End If
                    KartaUzivateleItem.PohlaviSpecified = True

                    ' A missing birth date stops the whole export with StatistikaMPSVException
                    ' naming the client by Prajm. No file is written because serialization happens
                    ' only at the end.
                    If Zaznam.Narozendne.HasValue = False Then
                        Throw New StatistikaMPSVException(String.Format("Klient '{0}' nemá určené datum narození.", Zaznam.Prajm))
                    End If
                    KartaUzivateleItem.RokNarozeni = CType(Zaznam.Narozendne.Value.Year(), UShort)
                    KartaUzivateleItem.RokNarozeniSpecified = True

                    ' The personal number is checked the same way. The target-group code on the
                    ' next lines is still read without a check.
                    If Zaznam.OSCIS.HasValue = False Then
                        Throw New StatistikaMPSVException(String.Format("Klient '{0}' nemá určené osobní číslo.", Zaznam.Prajm))
                    End If
                    KartaUzivateleItem.IdentifikatorUzivatele = CStr(Zaznam.OSCIS.Value)
                    KartaUzivateleItem.KodCiloveSkupiny = CType(Zaznam.OKPCILOVA.Value, UShort)
                    KartaUzivateleItem.KodCiloveSkupinySpecified = True
                    KartyUzivateluSluzbyKartaUzivatele.Uzivatel = KartaUzivateleItem
                    Dim ChraneneBydleni As New ChraneneBydleni
                    ChraneneBydleni.kodDruhuSluzby = CType(myConfig.OKPSLUZBA.Value, UShort)
                    Dim ChraneneBydleniPobytova As New ChraneneBydleniPobytova
                    ' Residential hours greater than zero are converted to UInteger, unlike code
                    ' 8, which assigns them without a conversion.
                    If Zaznam.Hodinpobytovych.HasValue AndAlso Zaznam.Hodinpobytovych > 0 Then
                        ChraneneBydleniPobytova.CelkovyPocetHodin = CType(Zaznam.Hodinpobytovych.Value, UInteger)
                        ChraneneBydleniPobytova.CelkovyPocetHodinSpecified = True
                    Else
                        ChraneneBydleniPobytova.CelkovyPocetHodinSpecified = False
                    End If

                    If Zaznam.Navstevpobytovych.HasValue AndAlso Zaznam.Navstevpobytovych > 0 Then
                        ChraneneBydleniPobytova.PocetSetkani = CType(Zaznam.Navstevpobytovych.Value, UInteger)
                        ChraneneBydleniPobytova.PocetSetkaniSpecified = True
                    Else
                        ChraneneBydleniPobytova.PocetSetkaniSpecified = False
                    End If
                    ' These columns are tested as true or false and not as counts. A value that is
                    ' Nothing or tests False leaves the element out, and only a true value writes
                    ' A.
                    If Zaznam.Pomocdomapobytovych IsNot Nothing AndAlso Zaznam.Pomocdomapobytovych Then
                        ChraneneBydleniPobytova.PomocSChodemDoma = AnoNeTyp.A
                        ChraneneBydleniPobytova.PomocSChodemDomaSpecified = True
                    Else
                        ChraneneBydleniPobytova.PomocSChodemDomaSpecified = False
                    End If
                    If Zaznam.Kontaktpobytovych IsNot Nothing AndAlso Zaznam.Kontaktpobytovych Then
                        ChraneneBydleniPobytova.ZprostredKontaktSpolProstrAN = AnoNeTyp.A
                        ChraneneBydleniPobytova.ZprostredKontaktSpolProstrANSpecified = True
                    Else
                        ChraneneBydleniPobytova.ZprostredKontaktSpolProstrANSpecified = False
                    End If
                    If Zaznam.Vychovnepobytovych IsNot Nothing AndAlso Zaznam.Vychovnepobytovych Then
                        ChraneneBydleniPobytova.VychVzdelAktCinnosti = AnoNeTyp.A
                        ChraneneBydleniPobytova.VychVzdelAktCinnostiSpecified = True
                    Else
                        ChraneneBydleniPobytova.VychVzdelAktCinnostiSpecified = False
                    End If
                    If Zaznam.Pravazajmypobytovych IsNot Nothing AndAlso Zaznam.Pravazajmypobytovych Then
                        ChraneneBydleniPobytova.PomocUplPravZajmuAJAN = AnoNeTyp.A
                        ChraneneBydleniPobytova.PomocUplPravZajmuAJANSpecified = True
                    Else
                        ChraneneBydleniPobytova.PomocUplPravZajmuAJANSpecified = False
                    End If
                    If Zaznam.Terapeutickepobytovych IsNot Nothing AndAlso Zaznam.Terapeutickepobytovych Then
                        ChraneneBydleniPobytova.SocialneTerapeutCinnostAN = AnoNeTyp.A
                        ChraneneBydleniPobytova.SocialneTerapeutCinnostANSpecified = True
                    Else
                        ChraneneBydleniPobytova.SocialneTerapeutCinnostANSpecified = False
                    End If
                    ' In this service, meals go to ZajisteniStravy, and help with preparing food
                    ' is a separate flag on the next test.
                    If Zaznam.Mastravu IsNot Nothing AndAlso Zaznam.Mastravu Then
                        ChraneneBydleniPobytova.ZajisteniStravy = AnoNeTyp.A
                        ChraneneBydleniPobytova.ZajisteniStravySpecified = True
                    Else
                        ChraneneBydleniPobytova.ZajisteniStravySpecified = False
                    End If
                    If Zaznam.Pomocstravapobytovych IsNot Nothing AndAlso Zaznam.Pomocstravapobytovych Then
                        ChraneneBydleniPobytova.PomocPripravaStravy = AnoNeTyp.A
                        ChraneneBydleniPobytova.PomocPripravaStravySpecified = True
                    Else
                        ChraneneBydleniPobytova.PomocPripravaStravySpecified = False
                    End If
                    ' The period list comes from CreateObdobiKlient for the same row ID and year
                    ' 2016. The Pobytova part is attached on the following lines whatever its
                    ' flags hold.
                    ChraneneBydleniPobytova.Obdobi = CreateObdobiKlient(d, Zaznam.ID.Value, HLAVICKA.RokVykazu)
                    ChraneneBydleniPobytova.kodFormy = 1
                    ChraneneBydleni.Pobytova = ChraneneBydleniPobytova
                    KartyUzivateluSluzbyKartaUzivatele.Item = ChraneneBydleni
                Next
            ' No cards are added in this branch. If the message call returns, the method goes on
            ' and writes a file with an empty card array for the unsupported service code.
            Case Else
                PELVALIX.modul.InformacniHlaseni(String.Format("Program není plně uzpůsoben pro export dat pro sociální službu '{0}'. Kontaktujte nás na telefonu 555 010 010, dohodneme další postup.", myConfig.OKPSLUZBA))
        End Select
        ' The array is empty when the query returned no rows or the code fell into Case Else; it
        ' is assigned in both cases.
        KartyUzivateluSluzby.KartaUzivatele = KartyUzivateluSluzbyKartaUzivateleList.ToArray()

        ' The optional-activity section is built for every service code and does not depend on the
        ' Select Case above.
        Dim FakultativniCinnosti As New FakultativniCinnosti
        ' Neither result is materialized with ToList; each is enumerated once by the loops below.
        Dim MyResult1 = d.SpMPSV2016FakVazane
        Dim MyResult2 = d.SpMPSV2016FakVolne

        Dim UshortArray As New List(Of UShort)
        For Each Zaznam In MyResult1
            ' Each linked activity's ID becomes a UShort code, so an ID above 65535 throws
            ' OverflowException. IDs are added in the order the procedure returns them, and
            ' repeated IDs are kept.
            UshortArray.Add(CType(Zaznam.ID.Value, UShort))
        Next
        Dim JinaFakultativniCinnost As String = ""
        For Each Zaznam In MyResult2
            ' The free activity names are joined, each followed by "|", so names "Doprava" and
            ' "Nákup" give "Doprava|Nákup|" with a trailing separator. A name that itself contains
            ' "|" cannot be told apart afterwards.
            JinaFakultativniCinnost &= String.Format("{0}|", Zaznam.Nazev)
        Next
        ' The code array is assigned only when it is not empty, so no empty code element is
        ' written.
        If UshortArray.Count > 0 Then
            FakultativniCinnosti.KodFakultativniCinnosti = UshortArray.ToArray()
        End If
        If JinaFakultativniCinnost <> "" Then
            FakultativniCinnosti.JinaFakultCinnost = JinaFakultativniCinnost
        End If
        ' The whole optional-activity section is attached only if there is at least one code or
        ' one free name; otherwise it is left out of the output.
        If UshortArray.Count > 0 Or JinaFakultativniCinnost <> "" Then
            KartyUzivateluSluzby.FakultativniCinnosti = FakultativniCinnosti
        End If

        ' The root holds exactly one item: the service's card collection with its optional
        ' activities.
        ZENTETRO.Items = New Object() {KartyUzivateluSluzby}
        Dim strFilePath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' The file name is built from the service name, the service identifier and the year, for
        ' example "okposkytovatel-Domov-1234567-2016.xml" in the Documents folder. Repeated
        ' exports of the same service and year use the same path.
        Dim file = New FileInfo(strFilePath & String.Format("\okposkytovatel-{0}-{1}-{2}.xml", myConfig.OKPSLUZBY.NAZEV, myConfig.IDENTIFIKATORSLUZBY, HLAVICKA.RokVykazu))
        ' Serialization happens only here, after all rows are built, so any exception above leaves
        ' no file behind from this call.
        ObjectToXML(ZENTETRO, file)
        Return file
    End Function

End Module
