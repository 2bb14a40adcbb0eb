Imports PELVALIX
Imports Xunit

''' <summary>
''' Barcode readers: a reader's scans as its loader leaves them (CTECKADATA, the reader paired "by code" and the
''' worker's pairing code scanned first), the list frmPeePatch shows of them, a start and an end scan turned into a visit
''' written to the client's care (modCtecky.ZpracujPar, as the form's Zpracovat does), and the visit as the carer's
''' visualisation reads it.
''' </summary>
Public Class CteckyTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    <Fact>
    Public Sub TheScansAreListedForTheirWorkerAndAPairBecomesTheClientsCareWithTheReadersTimes()
        Dim db = mod9.GetAnotherContext()
        Dim eva As New PRACOVNIK With {.PRIJMENI = "Čtečková", .JMENO = "Eva", .AKTUALNI = True, .EMAIL = ""}
        Dim klient As New KLIENT With {.PRIJMENI = "Skenovaný", .JMENO = "Jan", .OKRSEK = db.OKRSEKs.First.ID, .cisobeda = db.CISOBEDAs.First.ID}
        db.PRACOVNIKs.InsertOnSubmit(eva)
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim smlouva As New ROZHODNUTI With {.KLIENT = klient.ID, .DZAHAJENI = #11/1/2026#, .PLATNE = True}
        db.ROZHODNUTIs.InsertOnSubmit(smlouva)
        db.SubmitChanges()
        Dim hygiena = db.UKONs.First(Function(u) u.JEDNOTKA = "hod")
        db.UKONies.InsertOnSubmit(New UKONY With {.ROZHODNUTI = smlouva.ID, .UKON = hygiena.ID, .CENA = 135, .CETNOSTSLOVY = ""})
        Dim ctecka As New CTECKA With {.DeviceID = 4711}
        db.CTECKAs.InsertOnSubmit(ctecka)
        db.SubmitChanges()
        db.CTECKAPAROVANIs.InsertOnSubmit(New CTECKAPAROVANI With {.CTECKA = ctecka.ID, .DATUM = #12/1/2026#, .NATVRDO = False, .PRACOVNIK = 0})
        Dim kod = String.Format("{0}|K{1}|U{2}", modStart.GlobaldbName, klient.ID, hygiena.ID)
        For Each sken In {Tuple.Create(#12/2/2026 7:55:00 AM#, modStart.GlobaldbName & "|P|" & eva.ID), Tuple.Create(#12/2/2026 8:00:00 AM#, kod),
                          Tuple.Create(#12/2/2026 8:47:00 AM#, kod)}
            db.CTECKADATAs.InsertOnSubmit(New CTECKADATA With {.CTECKA = ctecka.ID, .BC_TIMESTAMP = sken.Item1, .BC_BARDATA = sken.Item2, .BC_STRID = "00000004711"})
        Next
        db.SubmitChanges()
        clsCteckaCache.GetSingleton.InvalidateCache()

        ' the reader is offered under its worker's name, its two scans listed as a visit's start and end (the pairing code not)
        Dim start = Hlavni.Otevri(sql)
        Dim zpracovani As New frmPeePatch
        Try
            zpracovani.Show()
            Assert.Equal("Čtečková Eva-4711", CStr(CType(zpracovani.cmbCtecka.SelectedItem, CTECKA).Identifikace))
            Dim skeny = zpracovani.bsCteckadata.List.Cast(Of CTECKADATA).ToList()
            Assert.Equal(New CTECKADATA.DruhKoduEnum() {CTECKADATA.DruhKoduEnum.Ukon_Zahajeni, CTECKADATA.DruhKoduEnum.Ukon_Ukonceni}, skeny.Select(Function(s) s.Druh).ToArray())
            Assert.All(skeny, Sub(s) Assert.Equal(eva.ID, s.myPracovnikID))
        Finally
            zpracovani.Close()
            Hlavni.Zavri(start)
        End Try

        ' 8:00–8:47 in started quarter hours is one hour of the client's care on 2 December, carried by Eva
        ' the shared context, as frmPeePatch and the reader cache (whose services the scans carry) take it
        Dim prace = mod9.GetContext(False)
        Dim par = prace.CTECKADATAs.Where(Function(s) s.CTECKA = ctecka.ID AndAlso s.BC_BARDATA = kod).OrderBy(Function(s) s.ID).ToList()
        modCtecky.ZpracujPar(par(0), par(1), mod9.ZaokrouhleniEnum.ZAPOCATE_CTVRTHODINY, prace, clsKonfiguraceUser.GetSingleton)
        Dim navsteva = mod9.GetAnotherContext().CTECKAZPRACOVANIs.Single(Function(z) z.KLIENT = klient.ID)
        Assert.Equal(1D, navsteva.POCET)
        Assert.Equal(1D, mod9.GetAnotherContext().PECEs.Single(Function(p) p.ID = navsteva.PECE.Value).POCET.Value)

        ' the carer's visualisation shows the visit at the reader's times
        Dim db3 = mod9.GetAnotherContext()
        Assert.Contains(db3.SpPecePecovatelky(#1/1/1900#, #1/1/2500#), Function(p) p.ID = eva.ID)
        Dim videno = db3.SpPeceKlienti(#12/1/2026#, #12/31/2026#, eva.ID, "", "").Single()
        Assert.Equal({#12/2/2026 8:00:00 AM#, #12/2/2026 8:47:00 AM#}, {videno.CTECKA_DATUMOD.Value, videno.CTECKA_DATUMDO.Value})
        Assert.Equal("Skenovaný Jan", videno.KLIENT)
    End Sub

    <Fact>
    Public Sub TwoScansOfATaskAMonthApartOnTheSameDayNumberAreOrphans()
        Dim db = mod9.GetAnotherContext()
        Dim klient As New KLIENT With {.PRIJMENI = "Měsíční", .JMENO = "Jan", .OKRSEK = db.OKRSEKs.First.ID, .cisobeda = db.CISOBEDAs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        Dim bezParovani As New CTECKA With {.DeviceID = 4712}
        Dim sParovanim As New CTECKA With {.DeviceID = 4713}
        db.CTECKAs.InsertAllOnSubmit({bezParovani, sParovanim})
        db.SubmitChanges()
        Dim kod = String.Format("{0}|K{1}|U{2}", modStart.GlobaldbName, klient.ID, db.UKONs.First(Function(u) u.JEDNOTKA = "hod").ID)
        ' the task on 2 November and on 2 December, on one reader alone, on the other after a worker's pairing code
        For Each sken In {Tuple.Create(bezParovani.ID, #11/2/2026 8:00:00 AM#, kod), Tuple.Create(bezParovani.ID, #12/2/2026 8:00:00 AM#, kod),
                          Tuple.Create(sParovanim.ID, #11/2/2026 7:55:00 AM#, modStart.GlobaldbName & "|P|1"),
                          Tuple.Create(sParovanim.ID, #11/2/2026 8:00:00 AM#, kod), Tuple.Create(sParovanim.ID, #12/2/2026 8:00:00 AM#, kod)}
            db.CTECKADATAs.InsertOnSubmit(New CTECKADATA With {.CTECKA = sken.Item1, .BC_TIMESTAMP = sken.Item2, .BC_BARDATA = sken.Item3, .BC_STRID = "00000004712"})
        Next
        db.SubmitChanges()
        clsCteckaCache.GetSingleton.InvalidateCache()

        Dim skeny = mod9.GetAnotherContext().CTECKADATAs.Where(Function(s) s.BC_BARDATA = kod).OrderBy(Function(s) s.ID).ToList()
        Assert.Equal(4, skeny.Count)
        Assert.All(skeny, Sub(s) Assert.Equal(CTECKADATA.DruhKoduEnum.Ukon_Sirotek, s.Druh))
    End Sub

End Class
