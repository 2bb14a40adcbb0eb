Imports System.Drawing
Imports System.Windows.Forms
Imports PELVALIX
Imports Xunit

''' <summary>
''' Prints and links as the stand-ins show them: a blank test without data prints its activities, the analysis by office
''' starts its first office on page 1, Klienti2's print links show their whole captions.
''' </summary>
Public Class TiskStandInTests
    Implements IClassFixture(Of StandInServer)

    Private ReadOnly sql As StandInServer

    Public Sub New(sql As StandInServer)
        Me.sql = sql
        Assert.True(mod9.ZkusSePripojit(sql.Address, "psx", "psx", StandInServer.User, StandInServer.Password))
    End Sub

    <Fact>
    Public Sub PrazdnyTestADLTiskneCinnosti()
        Dim test As New rptTestADL_blank
        test.Run()
        Assert.Contains("Najedení, napití", test.Document.Pages(0).Texts)
    End Sub

    <Fact>
    Public Sub RozborPeceObciZacinaNaPrvniStrane()
        ' a client without an office, with care booked through the program for last month
        Dim db = mod9.GetAnotherContext()
        Dim mesic = DateSerial(Today.Year, Today.Month, 1).AddMonths(-1)
        Dim klient As New KLIENT With {.JMENO = "Jan", .PRIJMENI = "Obecní", .OKRSEK = db.OKRSEKs.First.ID, .RSABLONA = db.RSABLONAs.First.ID}
        db.KLIENTs.InsertOnSubmit(klient)
        db.SubmitChanges()
        Dim smlouva = modul.PrazdneRozhodnuti(klient.ID, db)
        smlouva.DZAHAJENI = mesic
        smlouva.TYP = 0
        smlouva.UKONies.Add(New UKONY With {.UKON = 1, .CENA = 135, ._1 = True, ._2 = True, ._3 = True, ._4 = True, ._5 = True, ._6 = True, ._7 = True,
                                            .ZAKOLIK = 1, .KOLIKRAT = 1, .JENSOUCTYZAMESIC = False, .VYCHOZIPOCET = 1, .CETNOSTSLOVY = "denně"})
        db.SubmitChanges()
        modul.PrihlasPeciKlientovi(mod9.GetAnotherContext(), CShort(mesic.Month), CShort(mesic.Year), klient.ID, clsKonfiguraceUser.GetSingleton)

        Dim rozbor As New rptRozborPeceObce
        rozbor.SetDataSourceSQL("spPS9RozborPeceObce {0}, {1}", modul.SQLDate(mesic), modul.SQLDate(mesic.AddMonths(1).AddDays(-1)))
        rozbor.Run()
        Assert.Contains("?? nezadaná obec", rozbor.Document.Pages(0).Texts)
    End Sub

    <Fact>
    Public Sub RekapitulaceStvrzenekTiskneJmenoKazdehoKlienta()
        ' two clients of the same name, the first with two services
        Dim data As New DataTable
        For Each sloupec In {"ID", "PRAJM", "NAZEV"}
            data.Columns.Add(sloupec)
        Next
        data.Rows.Add(1, "Novák Jan", "Nákup")
        data.Rows.Add(1, "Novák Jan", "Úklid")
        data.Rows.Add(2, "Novák Jan", "Nákup")
        Dim rekapitulace As New rptRekapitulaceStvrzenek(#12/1/2025#, #12/31/2025#, 0) With {.DataSource = data}
        rekapitulace.Run()
        Dim jmena = rekapitulace.Document.Pages.SelectMany(Function(p) p.Items).Where(Function(i) i.Text = "Novák Jan" AndAlso i.Height > 0)
        Assert.Equal(2, jmena.Count())
    End Sub

    <Fact>
    Public Sub Klienti2UkazujeCeleNazvyOdkazu()
        Dim start = Hlavni.Otevri(sql)
        Try
            start.Klienti2ToolStripMenuItem.PerformClick()
            Dim klienti2 = start.MdiChildren.OfType(Of frmTabulka3).Single()
            Dim odkazy = klienti2.NavBarControl1.Controls(0).Controls.OfType(Of LinkLabel).ToList()
            Assert.Equal(5, odkazy.Count)
            ' each link's ink is as wide as its caption printed by a plain label (a pixel or two of smoothing apart; a letter is 6 or more)
            For Each odkaz In odkazy
                Using popisek As New Label With {.Text = odkaz.Text, .Font = odkaz.Font, .Size = odkaz.Size}
                    Dim sirka = SirkaPisma(popisek)
                    Assert.InRange(SirkaPisma(odkaz), sirka - 2, sirka + 2)
                End Using
            Next
        Finally
            Hlavni.Zavri(start)
        End Try
    End Sub

    <Fact>
    Public Sub SeznamTankovaniSectePenizeKazdehoAutaZvlast()
        Dim tankovani As New DataTable
        tankovani.Columns.Add("DATUM", GetType(Date))
        tankovani.Columns.Add("KC", GetType(Decimal))
        tankovani.Columns.Add("LITRU", GetType(Decimal))
        tankovani.Columns.Add("TACHOMETR", GetType(Decimal))
        tankovani.Columns.Add("auto", GetType(String))
        tankovani.Columns.Add("AUTOID", GetType(Integer))
        tankovani.Rows.Add(#11/3/2026#, 1000D, 25D, 12000D, "1A1 1111 Fabia", -1)
        tankovani.Rows.Add(#11/4/2026#, 800D, 20D, 5000D, "2B2 2222 Octavia", -2)
        Dim seznam As New rptSeznamTankovani With {.DataSource = tankovani, .DatumOd = #11/1/2026#, .DatumDo = #11/30/2026#}
        seznam.Run()
        Dim texty = seznam.Document.Pages.SelectMany(Function(p) p.Texts).ToList()
        ' "Celkem za auto:" is followed by the car's money and litres
        Dim celkem = Enumerable.Range(0, texty.Count).Where(Function(i) texty(i) = "Celkem za auto:").Select(Function(i) texty(i + 1))
        Assert.Equal({"1000", "800"}, celkem)
    End Sub

    ''' <summary>From the first to the last column the control paints in something other than its background.</summary>
    Private Shared Function SirkaPisma(c As Control) As Integer
        Using obraz As New Bitmap(c.Width, c.Height)
            c.DrawToBitmap(obraz, New Rectangle(Point.Empty, c.Size))
            Dim pozadi = obraz.GetPixel(c.Width - 1, c.Height - 1)
            Dim sloupce = Enumerable.Range(0, c.Width).Where(Function(x) Enumerable.Range(0, c.Height).Any(Function(y) obraz.GetPixel(x, y) <> pozadi)).ToList()
            Return sloupce.Last - sloupce.First + 1
        End Using
    End Function

End Class
