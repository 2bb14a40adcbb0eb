Partial Class frmStart
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.SouborToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZálohovatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaDiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚdržbaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObnovaDatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZměnitHesloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UživateléToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoriePřihlášeníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistorieZáznamůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistorieTiskuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.UdálostiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator49 = New System.Windows.Forms.ToolStripSeparator()
        Me.KonecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚpravyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VyjmoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KopírovatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VložitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OdstranitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZobrazitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelNástrojůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StavovýŘádekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartotékyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KlientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Klienti2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PnPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontaktyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PracovníciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SměnyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlánKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SměnyVizualizaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VzdelavaniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CizíStrávníciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PéčeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestySoběstačnostiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StížnostiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IPPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÚhradyZaÚkonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpojenéÚhradyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.KnihaŠetřeníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KnihaDPSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KSSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DokumentyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmlouvyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeznamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmlouvyUkonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NastaveníToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObědyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DenníObjednávkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MěsíčníÚčtováníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JídelníčekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrganizátorTrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlachtaKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlachtaKlientůPodleTypuObědaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlachtaZaměstnancůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlachtaCizíchStrávníkůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.PokladnaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZávazkyAPohledávkyKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.DlouhoPřerušenéObědyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DopravaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VozidlaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PalivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TankováníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkladyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PříjemkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZápůjčkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VýdejkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.TiskToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventuraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartaZbožíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZapůjčenéVěciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.PoložkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkladyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČárovéKódyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NačístInformaceZeČtečkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZpracovatInformaceZeČtečekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VizualizovatDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VizualPečovatelkyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VizualKlientiToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.SpárovatČtečkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformaceOČtečceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowerbenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoJePowerBenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChciSePřidatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2009ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaOsobníchČíselToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaPohlavíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaÚkonůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaNadmořskéVýškyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.PodkladyProVýkazToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2010ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaOsobníchČíselToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaPohlavíToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.VytiskonoutPodkladyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2010_execute_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2011ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2011KontrolaOscis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2011KontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2011Podklady = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2011Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2012ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2012KontrolaOscis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2012KontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2012Podklady = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2012Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2013ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaOsobníchČíselToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaPohlavíToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaZaměstnancůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator44 = New System.Windows.Forms.ToolStripSeparator()
        Me.VytisknoutPodkladyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator45 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportDatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportDatZaměstnancůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2014ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaOsobníchČíselToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaPohlavíToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontrolaZaměstnancůToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator46 = New System.Windows.Forms.ToolStripSeparator()
        Me.VytisknoutPodkladyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator47 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportDatToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportDatZaměstnancůToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2015ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2015KontrolaOscis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2015KontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2015KontrolaZamestnancu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator51 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2015Podklady = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2015PodkladyZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator50 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2015Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2012ExportZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2016ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2016KontrolaOscis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2016KontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2016KontrolaZamestnancu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator52 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2016Podklady = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2016PodkladyZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator53 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2016Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2016ExportZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2016Napoveda = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2017ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2017KontrolaOscis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2017KontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2017KontrolaZamestnancu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator54 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2017Podklady = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2017PodkladyZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator55 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2017Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2017ExportZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2017Napoveda = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2018ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2018KontrolaOscis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2018KontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2018KontrolaZamestnancu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator56 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2018Podklady = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2018PodkladyZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator57 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2018Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2018ExportZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2018Napoveda = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2019ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2019KontrolaOscis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2019KontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2019KontrolaZamestnancu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator58 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2019Podklady = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2019PodkladyZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator59 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2019Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2019ExportZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2019Napoveda = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2020ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2020KontrolaOscis = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2020KontrolaPohlavi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2020KontrolaZamestnancu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator61 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2020Podklady = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2020PodkladyZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator60 = New System.Windows.Forms.ToolStripSeparator()
        Me.MPSV2020Export = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2020ExportZam = New System.Windows.Forms.ToolStripMenuItem()
        Me.MPSV2020Napoveda = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.SouhrnyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VýkazToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.PočátečníStavToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NárůstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚbytekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CelkovýStavToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CelkovýStavDleOkrskůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CelkovýStavDleObcíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.STavKeKonciObdobíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.PočetSmluvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.GrafyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.DnůPéčeVObdobíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DnůPéčeVObdobiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DnuPeceZaRokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenaPéčeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenaPeceSubToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RocniCenaPeceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RozborPéčeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OkrsekADPSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObecníÚřadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VšechnyOkrskyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VšechnyObecníÚřadyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabulkaExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabulkaSKSSExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObědyPoOkrscíchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObědyPoTrasáchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÚkonyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoObcíchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoOkrscíchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoOkrscíchAKlientechToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodleZkratekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SouhrnněToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KombinaceÚkonůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DleFormyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormyCelkemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PočtyKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodleOkrskůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PodleObcíToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrůměrnýVěkKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PohlavíKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VěkovéRozpětíKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrávenýČasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NastavitOdhadyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZobrazitVýsledkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZobrazitVýsledkynaležatoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZobrazitPodkladyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktivníKlientiToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktivníKlientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktivniKlientiPodleObciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator()
        Me.DenníPočtyKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortfolioSlužebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortfolioSlužebrozpisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PočetVytvořenýchIPPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VšedníDnyVsSoNeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PouzeFakultativníSlužbyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartySociálníchSlužebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.DotaceOdObcíPodleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DotacePodleKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DotacePodleÚkonůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DotacePodleKlientůAÚkonůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.KrajeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajePraha = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeStredocesky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeJihocesky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajePlzensky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeKarlovarsky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeUstecky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeValnomexky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeKralovehradecky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajePardubicky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeOlomoucky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeMoravskoslezsky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeJihomoravsky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeZlinsky = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKrajeVysocina = New System.Windows.Forms.ToolStripMenuItem()
        Me.NastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ČíselníkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZapůjčenýKlíčToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DůchodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypBytuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VelikostBytuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PohyblivostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DietaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LékařToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DůvodUkončeníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PracovníZařazeníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PracovištěDPSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OkrskyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RozvozovéTrasyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SvátkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PokladnyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CílovéSkupinyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JakSeONásDozvěděliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextyZáznamůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÚkonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkupinyÚkonůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KategorieÚkonůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypyObědůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.OsobníCíleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlatyPracovníkůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ŽivotníMnimaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaVýživuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaDomácnostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PřispěvovateléToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZpůsobÚhradyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.HromadnáZměnaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PečovatelkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KlíčovéhoPracovníkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.OdstranitZáznamyOPéčiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZámkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZamkyKlientiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripZamekZaznamu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZámekLidskéZdrojeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.OKPoskytovatelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.S3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MožnostiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlánováníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DenníPlánToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OknoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KaskádaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DlaždiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DlaždiceSvisleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UspořádatIkonyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NápovědaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObsahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VyhledatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NovinkyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.DiskusníFórumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.AktualizačníÚdajeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetovéZdrojeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NovéVerzeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StránkyProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StránkyPodporyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.SouvisejícíPrávníNormyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.VzdalenaPomocTW = New System.Windows.Forms.ToolStripMenuItem()
        Me.VzdalenaPomocVNC = New System.Windows.Forms.ToolStripMenuItem()
        Me.OSystémuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmrskniPéčiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpupdatestatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PřeindexujToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShrinkDBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dlgBackupOpen = New System.Windows.Forms.OpenFileDialog()
        Me.sb = New System.Windows.Forms.StatusBar()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.toolKlienti = New System.Windows.Forms.ToolStripButton()
        Me.toolPracovnici = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCizi = New System.Windows.Forms.ToolStripButton()
        Me.toolSmlouvy = New System.Windows.Forms.ToolStripButton()
        Me.toolKontroly = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonTestySobestacnosti = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonStiznosti = New System.Windows.Forms.ToolStripButton()
        Me.toolSetreni = New System.Windows.Forms.ToolStripButton()
        Me.toolKnihaDPS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonKSS = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolPece = New System.Windows.Forms.ToolStripButton()
        Me.toolUhrady = New System.Windows.Forms.ToolStripButton()
        Me.toolPokladna = New System.Windows.Forms.ToolStripButton()
        Me.toolObedy = New System.Windows.Forms.ToolStripButton()
        Me.toolPlachta = New System.Windows.Forms.ToolStripButton()
        Me.toolGrafy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolMoznosti = New System.Windows.Forms.ToolStripButton()
        Me.toolZamek2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ZámkyAgendyPéčeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZámkyAgendyPéčeKlientůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZámkyAgendyZáznamůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZámkyAgendyLidskéZdrojeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZámkyIPPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolSpravaUzivatelu = New System.Windows.Forms.ToolStripButton()
        Me.toolHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStrankyProgramu = New System.Windows.Forms.ToolStripButton()
        Me.toolFacebook = New System.Windows.Forms.ToolStripButton()
        Me.toolForum = New System.Windows.Forms.ToolStripButton()
        Me.toolAutoupdate = New System.Windows.Forms.ToolStripButton()
        Me.VzdalenaPomocToolStripSplitButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.VzdalenaPomocTWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VzdalenaPomocVNCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator48 = New System.Windows.Forms.ToolStripSeparator()
        Me.tscmbSluzby = New System.Windows.Forms.ToolStripComboBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.altMessaging = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.imgMessaging = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ZámekAgendyIPPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.imgMessaging, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SouborToolStripMenuItem, Me.ÚpravyToolStripMenuItem, Me.ZobrazitToolStripMenuItem, Me.KartotékyToolStripMenuItem, Me.SmlouvyToolStripMenuItem, Me.ObědyToolStripMenuItem, Me.DopravaToolStripMenuItem, Me.SkladyToolStripMenuItem, Me.ČárovéKódyToolStripMenuItem, Me.StatistikaToolStripMenuItem, Me.KrajeToolStripMenuItem, Me.NastaveníToolStripMenuItem, Me.PlánováníToolStripMenuItem, Me.OknoToolStripMenuItem, Me.NápovědaToolStripMenuItem, Me.DebugMenuItem})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.MdiWindowListItem = Me.OknoToolStripMenuItem
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1220, 24)
        Me.MainMenu1.TabIndex = 0
        '
        'SouborToolStripMenuItem
        '
        Me.SouborToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZálohovatToolStripMenuItem, Me.ÚdržbaToolStripMenuItem, Me.ObnovaDatToolStripMenuItem, Me.ToolStripSeparator1, Me.TiskToolStripMenuItem, Me.ToolStripSeparator3, Me.ZměnitHesloToolStripMenuItem, Me.UživateléToolStripMenuItem, Me.HistoriePřihlášeníToolStripMenuItem, Me.HistorieZáznamůToolStripMenuItem, Me.HistorieTiskuToolStripMenuItem, Me.ToolStripSeparator4, Me.UdálostiToolStripMenuItem, Me.ToolStripSeparator49, Me.KonecToolStripMenuItem})
        Me.SouborToolStripMenuItem.Name = "SouborToolStripMenuItem"
        Me.SouborToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.SouborToolStripMenuItem.Text = "&Soubor"
        '
        'ZálohovatToolStripMenuItem
        '
        Me.ZálohovatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NaDiskToolStripMenuItem})
        Me.ZálohovatToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zalohovat16x16
        Me.ZálohovatToolStripMenuItem.Name = "ZálohovatToolStripMenuItem"
        Me.ZálohovatToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ZálohovatToolStripMenuItem.Text = "Zálohovat"
        Me.ZálohovatToolStripMenuItem.Visible = False
        '
        'NaDiskToolStripMenuItem
        '
        Me.NaDiskToolStripMenuItem.Name = "NaDiskToolStripMenuItem"
        Me.NaDiskToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.NaDiskToolStripMenuItem.Text = "Na disk"
        '
        'ÚdržbaToolStripMenuItem
        '
        Me.ÚdržbaToolStripMenuItem.Name = "ÚdržbaToolStripMenuItem"
        Me.ÚdržbaToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ÚdržbaToolStripMenuItem.Text = "Údržba..."
        '
        'ObnovaDatToolStripMenuItem
        '
        Me.ObnovaDatToolStripMenuItem.Name = "ObnovaDatToolStripMenuItem"
        Me.ObnovaDatToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ObnovaDatToolStripMenuItem.Text = "Obnova dat..."
        Me.ObnovaDatToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(166, 6)
        '
        'TiskToolStripMenuItem
        '
        Me.TiskToolStripMenuItem.Name = "TiskToolStripMenuItem"
        Me.TiskToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TiskToolStripMenuItem.Text = "Tisk..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(166, 6)
        '
        'ZměnitHesloToolStripMenuItem
        '
        Me.ZměnitHesloToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zmenahesla16x16
        Me.ZměnitHesloToolStripMenuItem.Name = "ZměnitHesloToolStripMenuItem"
        Me.ZměnitHesloToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ZměnitHesloToolStripMenuItem.Text = "Změnit heslo..."
        '
        'UživateléToolStripMenuItem
        '
        Me.UživateléToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.spravauzivatelu16x16
        Me.UživateléToolStripMenuItem.Name = "UživateléToolStripMenuItem"
        Me.UživateléToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.UživateléToolStripMenuItem.Text = "Uživatelé..."
        '
        'HistoriePřihlášeníToolStripMenuItem
        '
        Me.HistoriePřihlášeníToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.login32x32
        Me.HistoriePřihlášeníToolStripMenuItem.Name = "HistoriePřihlášeníToolStripMenuItem"
        Me.HistoriePřihlášeníToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.HistoriePřihlášeníToolStripMenuItem.Text = "Historie přihlášení"
        '
        'HistorieZáznamůToolStripMenuItem
        '
        Me.HistorieZáznamůToolStripMenuItem.Name = "HistorieZáznamůToolStripMenuItem"
        Me.HistorieZáznamůToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.HistorieZáznamůToolStripMenuItem.Text = "Historie záznamů"
        '
        'HistorieTiskuToolStripMenuItem
        '
        Me.HistorieTiskuToolStripMenuItem.Name = "HistorieTiskuToolStripMenuItem"
        Me.HistorieTiskuToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.HistorieTiskuToolStripMenuItem.Text = "Historie tisku"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(166, 6)
        '
        'UdálostiToolStripMenuItem
        '
        Me.UdálostiToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.posta16x16
        Me.UdálostiToolStripMenuItem.Name = "UdálostiToolStripMenuItem"
        Me.UdálostiToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.UdálostiToolStripMenuItem.Text = "Události"
        '
        'ToolStripSeparator49
        '
        Me.ToolStripSeparator49.Name = "ToolStripSeparator49"
        Me.ToolStripSeparator49.Size = New System.Drawing.Size(166, 6)
        '
        'KonecToolStripMenuItem
        '
        Me.KonecToolStripMenuItem.Name = "KonecToolStripMenuItem"
        Me.KonecToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.KonecToolStripMenuItem.Text = "Konec"
        '
        'ÚpravyToolStripMenuItem
        '
        Me.ÚpravyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VyjmoutToolStripMenuItem, Me.KopírovatToolStripMenuItem, Me.VložitToolStripMenuItem, Me.OdstranitToolStripMenuItem})
        Me.ÚpravyToolStripMenuItem.Name = "ÚpravyToolStripMenuItem"
        Me.ÚpravyToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ÚpravyToolStripMenuItem.Text = "Ú&pravy"
        '
        'VyjmoutToolStripMenuItem
        '
        Me.VyjmoutToolStripMenuItem.Name = "VyjmoutToolStripMenuItem"
        Me.VyjmoutToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.VyjmoutToolStripMenuItem.Text = "Vyjmout"
        '
        'KopírovatToolStripMenuItem
        '
        Me.KopírovatToolStripMenuItem.Name = "KopírovatToolStripMenuItem"
        Me.KopírovatToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.KopírovatToolStripMenuItem.Text = "Kopírovat"
        '
        'VložitToolStripMenuItem
        '
        Me.VložitToolStripMenuItem.Name = "VložitToolStripMenuItem"
        Me.VložitToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.VložitToolStripMenuItem.Text = "Vložit"
        '
        'OdstranitToolStripMenuItem
        '
        Me.OdstranitToolStripMenuItem.Name = "OdstranitToolStripMenuItem"
        Me.OdstranitToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.OdstranitToolStripMenuItem.Text = "Odstranit"
        '
        'ZobrazitToolStripMenuItem
        '
        Me.ZobrazitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PanelNástrojůToolStripMenuItem, Me.StavovýŘádekToolStripMenuItem})
        Me.ZobrazitToolStripMenuItem.Name = "ZobrazitToolStripMenuItem"
        Me.ZobrazitToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ZobrazitToolStripMenuItem.Text = "&Zobrazit"
        '
        'PanelNástrojůToolStripMenuItem
        '
        Me.PanelNástrojůToolStripMenuItem.Checked = True
        Me.PanelNástrojůToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PanelNástrojůToolStripMenuItem.Name = "PanelNástrojůToolStripMenuItem"
        Me.PanelNástrojůToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.PanelNástrojůToolStripMenuItem.Text = "Panel nástrojů"
        '
        'StavovýŘádekToolStripMenuItem
        '
        Me.StavovýŘádekToolStripMenuItem.Checked = True
        Me.StavovýŘádekToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StavovýŘádekToolStripMenuItem.Name = "StavovýŘádekToolStripMenuItem"
        Me.StavovýŘádekToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.StavovýŘádekToolStripMenuItem.Text = "Stavový řádek"
        '
        'KartotékyToolStripMenuItem
        '
        Me.KartotékyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KlientiToolStripMenuItem, Me.Klienti2ToolStripMenuItem, Me.PnPToolStripMenuItem, Me.KontaktyToolStripMenuItem, Me.PracovníciToolStripMenuItem, Me.SměnyToolStripMenuItem, Me.PlánKlientůToolStripMenuItem, Me.SměnyVizualizaceToolStripMenuItem, Me.VzdelavaniToolStripMenuItem, Me.CizíStrávníciToolStripMenuItem, Me.ToolStripSeparator5, Me.PéčeToolStripMenuItem, Me.KontrolyToolStripMenuItem, Me.TestySoběstačnostiToolStripMenuItem, Me.StížnostiToolStripMenuItem, Me.IPPToolStripMenuItem, Me.ToolStripSeparator6, Me.ÚhradyZaÚkonyToolStripMenuItem, Me.SpojenéÚhradyToolStripMenuItem, Me.SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem, Me.SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem, Me.ToolStripSeparator7, Me.KnihaŠetřeníToolStripMenuItem, Me.KnihaDPSToolStripMenuItem, Me.KSSToolStripMenuItem, Me.DokumentyToolStripMenuItem})
        Me.KartotékyToolStripMenuItem.Name = "KartotékyToolStripMenuItem"
        Me.KartotékyToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.KartotékyToolStripMenuItem.Text = "&Kartotéky"
        '
        'KlientiToolStripMenuItem
        '
        Me.KlientiToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.klienti16x16
        Me.KlientiToolStripMenuItem.Name = "KlientiToolStripMenuItem"
        Me.KlientiToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.KlientiToolStripMenuItem.Text = "&Klienti"
        '
        'Klienti2ToolStripMenuItem
        '
        Me.Klienti2ToolStripMenuItem.Name = "Klienti2ToolStripMenuItem"
        Me.Klienti2ToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.Klienti2ToolStripMenuItem.Text = "Klienti2"
        '
        'PnPToolStripMenuItem
        '
        Me.PnPToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.signal5_16x16
        Me.PnPToolStripMenuItem.Name = "PnPToolStripMenuItem"
        Me.PnPToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.PnPToolStripMenuItem.Text = "Příspěvky na péči"
        '
        'KontaktyToolStripMenuItem
        '
        Me.KontaktyToolStripMenuItem.Name = "KontaktyToolStripMenuItem"
        Me.KontaktyToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.KontaktyToolStripMenuItem.Text = "Kontakty"
        '
        'PracovníciToolStripMenuItem
        '
        Me.PracovníciToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.pracovnik16x16
        Me.PracovníciToolStripMenuItem.Name = "PracovníciToolStripMenuItem"
        Me.PracovníciToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.PracovníciToolStripMenuItem.Text = "&Pracovníci"
        '
        'SměnyToolStripMenuItem
        '
        Me.SměnyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.smeny16x16
        Me.SměnyToolStripMenuItem.Name = "SměnyToolStripMenuItem"
        Me.SměnyToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.SměnyToolStripMenuItem.Text = "Směny"
        '
        'PlánKlientůToolStripMenuItem
        '
        Me.PlánKlientůToolStripMenuItem.Name = "PlánKlientůToolStripMenuItem"
        Me.PlánKlientůToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.PlánKlientůToolStripMenuItem.Text = "Plán klientů"
        '
        'SměnyVizualizaceToolStripMenuItem
        '
        Me.SměnyVizualizaceToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.kalendar16x16
        Me.SměnyVizualizaceToolStripMenuItem.Name = "SměnyVizualizaceToolStripMenuItem"
        Me.SměnyVizualizaceToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.SměnyVizualizaceToolStripMenuItem.Text = "Směny vizualizace"
        '
        'VzdelavaniToolStripMenuItem
        '
        Me.VzdelavaniToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.vzdelavani16x16
        Me.VzdelavaniToolStripMenuItem.Name = "VzdelavaniToolStripMenuItem"
        Me.VzdelavaniToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.VzdelavaniToolStripMenuItem.Text = "Vzdělávací aktivity"
        '
        'CizíStrávníciToolStripMenuItem
        '
        Me.CizíStrávníciToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.civilista16x16
        Me.CizíStrávníciToolStripMenuItem.Name = "CizíStrávníciToolStripMenuItem"
        Me.CizíStrávníciToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.CizíStrávníciToolStripMenuItem.Text = "Cizí strávníci"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(305, 6)
        '
        'PéčeToolStripMenuItem
        '
        Me.PéčeToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.pece16x16
        Me.PéčeToolStripMenuItem.Name = "PéčeToolStripMenuItem"
        Me.PéčeToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.PéčeToolStripMenuItem.Text = "Pé&če"
        '
        'KontrolyToolStripMenuItem
        '
        Me.KontrolyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.kontrola16x16
        Me.KontrolyToolStripMenuItem.Name = "KontrolyToolStripMenuItem"
        Me.KontrolyToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.KontrolyToolStripMenuItem.Text = "Záznamy..."
        '
        'TestySoběstačnostiToolStripMenuItem
        '
        Me.TestySoběstačnostiToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.checklist16x16
        Me.TestySoběstačnostiToolStripMenuItem.Name = "TestySoběstačnostiToolStripMenuItem"
        Me.TestySoběstačnostiToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.TestySoběstačnostiToolStripMenuItem.Text = "Testy soběstačnosti"
        '
        'StížnostiToolStripMenuItem
        '
        Me.StížnostiToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.stiznosti16x16
        Me.StížnostiToolStripMenuItem.Name = "StížnostiToolStripMenuItem"
        Me.StížnostiToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.StížnostiToolStripMenuItem.Text = "Stížnosti"
        '
        'IPPToolStripMenuItem
        '
        Me.IPPToolStripMenuItem.Name = "IPPToolStripMenuItem"
        Me.IPPToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.IPPToolStripMenuItem.Text = "IPP"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(305, 6)
        '
        'ÚhradyZaÚkonyToolStripMenuItem
        '
        Me.ÚhradyZaÚkonyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.prachy16x16
        Me.ÚhradyZaÚkonyToolStripMenuItem.Name = "ÚhradyZaÚkonyToolStripMenuItem"
        Me.ÚhradyZaÚkonyToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.ÚhradyZaÚkonyToolStripMenuItem.Text = "Úhrady za úkony..."
        '
        'SpojenéÚhradyToolStripMenuItem
        '
        Me.SpojenéÚhradyToolStripMenuItem.Name = "SpojenéÚhradyToolStripMenuItem"
        Me.SpojenéÚhradyToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.SpojenéÚhradyToolStripMenuItem.Text = "Spojené úhrady..."
        '
        'SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem
        '
        Me.SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem.Name = "SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem"
        Me.SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.SpojenéÚradySObědyOMěsícDopředuToolStripMenuItem.Text = "Spojené úhrady s obědy předem ..."
        '
        'SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem
        '
        Me.SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem.Name = "SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem"
        Me.SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.SpojenéÚhradySObědyPředemAVratkouToolStripMenuItem.Text = "Spojené úhrady s obědy předem a vratkou ..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(305, 6)
        '
        'KnihaŠetřeníToolStripMenuItem
        '
        Me.KnihaŠetřeníToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.setreni16x16
        Me.KnihaŠetřeníToolStripMenuItem.Name = "KnihaŠetřeníToolStripMenuItem"
        Me.KnihaŠetřeníToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.KnihaŠetřeníToolStripMenuItem.Text = "Kniha šetření..."
        '
        'KnihaDPSToolStripMenuItem
        '
        Me.KnihaDPSToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.dps16x16
        Me.KnihaDPSToolStripMenuItem.Name = "KnihaDPSToolStripMenuItem"
        Me.KnihaDPSToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.KnihaDPSToolStripMenuItem.Text = "Kniha DPS..."
        '
        'KSSToolStripMenuItem
        '
        Me.KSSToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.tree16x16
        Me.KSSToolStripMenuItem.Name = "KSSToolStripMenuItem"
        Me.KSSToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.KSSToolStripMenuItem.Text = "Karty sociálních služeb"
        '
        'DokumentyToolStripMenuItem
        '
        Me.DokumentyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.dokumenty16x16
        Me.DokumentyToolStripMenuItem.Name = "DokumentyToolStripMenuItem"
        Me.DokumentyToolStripMenuItem.Size = New System.Drawing.Size(308, 22)
        Me.DokumentyToolStripMenuItem.Text = "Dokumenty"
        '
        'SmlouvyToolStripMenuItem
        '
        Me.SmlouvyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeznamToolStripMenuItem, Me.SmlouvyUkonyToolStripMenuItem, Me.NastaveníToolStripMenuItem1})
        Me.SmlouvyToolStripMenuItem.Name = "SmlouvyToolStripMenuItem"
        Me.SmlouvyToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.SmlouvyToolStripMenuItem.Text = "S&mlouvy"
        '
        'SeznamToolStripMenuItem
        '
        Me.SeznamToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.smlouva16x16
        Me.SeznamToolStripMenuItem.Name = "SeznamToolStripMenuItem"
        Me.SeznamToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SeznamToolStripMenuItem.Text = "Seznam"
        '
        'SmlouvyUkonyToolStripMenuItem
        '
        Me.SmlouvyUkonyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.ukony16x16
        Me.SmlouvyUkonyToolStripMenuItem.Name = "SmlouvyUkonyToolStripMenuItem"
        Me.SmlouvyUkonyToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SmlouvyUkonyToolStripMenuItem.Text = "Úkony smluv"
        '
        'NastaveníToolStripMenuItem1
        '
        Me.NastaveníToolStripMenuItem1.Image = Global.PELVALIX.My.Resources.Resources.moznosti16x16
        Me.NastaveníToolStripMenuItem1.Name = "NastaveníToolStripMenuItem1"
        Me.NastaveníToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.NastaveníToolStripMenuItem1.Text = "Nastavení"
        '
        'ObědyToolStripMenuItem
        '
        Me.ObědyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DenníObjednávkaToolStripMenuItem, Me.MěsíčníÚčtováníToolStripMenuItem, Me.JídelníčekToolStripMenuItem, Me.ToolStripSeparator8, Me.OrganizátorTrasToolStripMenuItem, Me.PlachtaKlientůToolStripMenuItem, Me.PlachtaKlientůPodleTypuObědaToolStripMenuItem, Me.PlachtaZaměstnancůToolStripMenuItem, Me.PlachtaCizíchStrávníkůToolStripMenuItem, Me.ToolStripSeparator9, Me.PokladnaToolStripMenuItem, Me.ZávazkyAPohledávkyKlientůToolStripMenuItem, Me.ToolStripSeparator10, Me.DlouhoPřerušenéObědyToolStripMenuItem})
        Me.ObědyToolStripMenuItem.Name = "ObědyToolStripMenuItem"
        Me.ObědyToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ObědyToolStripMenuItem.Text = "&Obědy"
        '
        'DenníObjednávkaToolStripMenuItem
        '
        Me.DenníObjednávkaToolStripMenuItem.Name = "DenníObjednávkaToolStripMenuItem"
        Me.DenníObjednávkaToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.DenníObjednávkaToolStripMenuItem.Text = "Denní objednávka..."
        '
        'MěsíčníÚčtováníToolStripMenuItem
        '
        Me.MěsíčníÚčtováníToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.jidlo16x16
        Me.MěsíčníÚčtováníToolStripMenuItem.Name = "MěsíčníÚčtováníToolStripMenuItem"
        Me.MěsíčníÚčtováníToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.MěsíčníÚčtováníToolStripMenuItem.Text = "Měsíční účtování ..."
        '
        'JídelníčekToolStripMenuItem
        '
        Me.JídelníčekToolStripMenuItem.Name = "JídelníčekToolStripMenuItem"
        Me.JídelníčekToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.JídelníčekToolStripMenuItem.Text = "Jídelníček..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(257, 6)
        '
        'OrganizátorTrasToolStripMenuItem
        '
        Me.OrganizátorTrasToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.organizatortras16x16
        Me.OrganizátorTrasToolStripMenuItem.Name = "OrganizátorTrasToolStripMenuItem"
        Me.OrganizátorTrasToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OrganizátorTrasToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.OrganizátorTrasToolStripMenuItem.Text = "Organizátor tras..."
        '
        'PlachtaKlientůToolStripMenuItem
        '
        Me.PlachtaKlientůToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.plachta16x16
        Me.PlachtaKlientůToolStripMenuItem.Name = "PlachtaKlientůToolStripMenuItem"
        Me.PlachtaKlientůToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.PlachtaKlientůToolStripMenuItem.Text = "Plachta klientů podle trasy ..."
        '
        'PlachtaKlientůPodleTypuObědaToolStripMenuItem
        '
        Me.PlachtaKlientůPodleTypuObědaToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.plachta16x16
        Me.PlachtaKlientůPodleTypuObědaToolStripMenuItem.Name = "PlachtaKlientůPodleTypuObědaToolStripMenuItem"
        Me.PlachtaKlientůPodleTypuObědaToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.PlachtaKlientůPodleTypuObědaToolStripMenuItem.Text = "Plachta klientů podle typu oběda ..."
        '
        'PlachtaZaměstnancůToolStripMenuItem
        '
        Me.PlachtaZaměstnancůToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.plachta16x16
        Me.PlachtaZaměstnancůToolStripMenuItem.Name = "PlachtaZaměstnancůToolStripMenuItem"
        Me.PlachtaZaměstnancůToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.PlachtaZaměstnancůToolStripMenuItem.Text = "Plachta zaměstnanců..."
        '
        'PlachtaCizíchStrávníkůToolStripMenuItem
        '
        Me.PlachtaCizíchStrávníkůToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.plachta16x16
        Me.PlachtaCizíchStrávníkůToolStripMenuItem.Name = "PlachtaCizíchStrávníkůToolStripMenuItem"
        Me.PlachtaCizíchStrávníkůToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.PlachtaCizíchStrávníkůToolStripMenuItem.Text = "Plachta cizích strávníků..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(257, 6)
        '
        'PokladnaToolStripMenuItem
        '
        Me.PokladnaToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.pokladna16x16
        Me.PokladnaToolStripMenuItem.Name = "PokladnaToolStripMenuItem"
        Me.PokladnaToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.PokladnaToolStripMenuItem.Text = "Pokladna"
        '
        'ZávazkyAPohledávkyKlientůToolStripMenuItem
        '
        Me.ZávazkyAPohledávkyKlientůToolStripMenuItem.Name = "ZávazkyAPohledávkyKlientůToolStripMenuItem"
        Me.ZávazkyAPohledávkyKlientůToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ZávazkyAPohledávkyKlientůToolStripMenuItem.Text = "Závazky a pohledávky klientů..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(257, 6)
        '
        'DlouhoPřerušenéObědyToolStripMenuItem
        '
        Me.DlouhoPřerušenéObědyToolStripMenuItem.Name = "DlouhoPřerušenéObědyToolStripMenuItem"
        Me.DlouhoPřerušenéObědyToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.DlouhoPřerušenéObědyToolStripMenuItem.Text = "Dlouho přerušené obědy..."
        '
        'DopravaToolStripMenuItem
        '
        Me.DopravaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VozidlaToolStripMenuItem, Me.PalivaToolStripMenuItem, Me.TankováníToolStripMenuItem})
        Me.DopravaToolStripMenuItem.Name = "DopravaToolStripMenuItem"
        Me.DopravaToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.DopravaToolStripMenuItem.Text = "&Doprava"
        '
        'VozidlaToolStripMenuItem
        '
        Me.VozidlaToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.auto16x16
        Me.VozidlaToolStripMenuItem.Name = "VozidlaToolStripMenuItem"
        Me.VozidlaToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.VozidlaToolStripMenuItem.Text = "Vozidla"
        '
        'PalivaToolStripMenuItem
        '
        Me.PalivaToolStripMenuItem.Name = "PalivaToolStripMenuItem"
        Me.PalivaToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.PalivaToolStripMenuItem.Text = "Paliva"
        '
        'TankováníToolStripMenuItem
        '
        Me.TankováníToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.tankovani16x16
        Me.TankováníToolStripMenuItem.Name = "TankováníToolStripMenuItem"
        Me.TankováníToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.TankováníToolStripMenuItem.Text = "Tankování"
        '
        'SkladyToolStripMenuItem
        '
        Me.SkladyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PříjemkyToolStripMenuItem, Me.ZápůjčkyToolStripMenuItem, Me.VýdejkyToolStripMenuItem, Me.ToolStripSeparator11, Me.TiskToolStripMenuItem1, Me.ToolStripSeparator12, Me.PoložkyToolStripMenuItem, Me.SkladyToolStripMenuItem1})
        Me.SkladyToolStripMenuItem.Name = "SkladyToolStripMenuItem"
        Me.SkladyToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.SkladyToolStripMenuItem.Text = "Sk&lady"
        '
        'PříjemkyToolStripMenuItem
        '
        Me.PříjemkyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.prijemka16x16
        Me.PříjemkyToolStripMenuItem.Name = "PříjemkyToolStripMenuItem"
        Me.PříjemkyToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.PříjemkyToolStripMenuItem.Text = "Příjemky"
        '
        'ZápůjčkyToolStripMenuItem
        '
        Me.ZápůjčkyToolStripMenuItem.Name = "ZápůjčkyToolStripMenuItem"
        Me.ZápůjčkyToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ZápůjčkyToolStripMenuItem.Text = "Zápůjčky"
        '
        'VýdejkyToolStripMenuItem
        '
        Me.VýdejkyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.vydejka16x16
        Me.VýdejkyToolStripMenuItem.Name = "VýdejkyToolStripMenuItem"
        Me.VýdejkyToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.VýdejkyToolStripMenuItem.Text = "Výdejky"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(119, 6)
        '
        'TiskToolStripMenuItem1
        '
        Me.TiskToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InventuraToolStripMenuItem, Me.KartaZbožíToolStripMenuItem, Me.ZapůjčenéVěciToolStripMenuItem})
        Me.TiskToolStripMenuItem1.Image = Global.PELVALIX.My.Resources.Resources.tisk16x16
        Me.TiskToolStripMenuItem1.Name = "TiskToolStripMenuItem1"
        Me.TiskToolStripMenuItem1.Size = New System.Drawing.Size(122, 22)
        Me.TiskToolStripMenuItem1.Text = "Tisk"
        '
        'InventuraToolStripMenuItem
        '
        Me.InventuraToolStripMenuItem.Name = "InventuraToolStripMenuItem"
        Me.InventuraToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.InventuraToolStripMenuItem.Text = "Inventura"
        '
        'KartaZbožíToolStripMenuItem
        '
        Me.KartaZbožíToolStripMenuItem.Name = "KartaZbožíToolStripMenuItem"
        Me.KartaZbožíToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.KartaZbožíToolStripMenuItem.Text = "Karta zboží..."
        '
        'ZapůjčenéVěciToolStripMenuItem
        '
        Me.ZapůjčenéVěciToolStripMenuItem.Name = "ZapůjčenéVěciToolStripMenuItem"
        Me.ZapůjčenéVěciToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ZapůjčenéVěciToolStripMenuItem.Text = "Zapůjčené věci"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(119, 6)
        '
        'PoložkyToolStripMenuItem
        '
        Me.PoložkyToolStripMenuItem.Name = "PoložkyToolStripMenuItem"
        Me.PoložkyToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.PoložkyToolStripMenuItem.Text = "Položky"
        '
        'SkladyToolStripMenuItem1
        '
        Me.SkladyToolStripMenuItem1.Name = "SkladyToolStripMenuItem1"
        Me.SkladyToolStripMenuItem1.Size = New System.Drawing.Size(122, 22)
        Me.SkladyToolStripMenuItem1.Text = "Sklady"
        '
        'ČárovéKódyToolStripMenuItem
        '
        Me.ČárovéKódyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NačístInformaceZeČtečkyToolStripMenuItem, Me.ZpracovatInformaceZeČtečekToolStripMenuItem, Me.VizualizovatDataToolStripMenuItem, Me.ToolStripSeparator34, Me.SpárovatČtečkuToolStripMenuItem, Me.InformaceOČtečceToolStripMenuItem})
        Me.ČárovéKódyToolStripMenuItem.Name = "ČárovéKódyToolStripMenuItem"
        Me.ČárovéKódyToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.ČárovéKódyToolStripMenuItem.Text = "&Čárové kódy"
        '
        'NačístInformaceZeČtečkyToolStripMenuItem
        '
        Me.NačístInformaceZeČtečkyToolStripMenuItem.Name = "NačístInformaceZeČtečkyToolStripMenuItem"
        Me.NačístInformaceZeČtečkyToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.NačístInformaceZeČtečkyToolStripMenuItem.Text = "Načíst informace ze čtečky..."
        '
        'ZpracovatInformaceZeČtečekToolStripMenuItem
        '
        Me.ZpracovatInformaceZeČtečekToolStripMenuItem.Name = "ZpracovatInformaceZeČtečekToolStripMenuItem"
        Me.ZpracovatInformaceZeČtečekToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ZpracovatInformaceZeČtečekToolStripMenuItem.Text = "Zpracovat informace ze čteček..."
        '
        'VizualizovatDataToolStripMenuItem
        '
        Me.VizualizovatDataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VizualPečovatelkyToolStripMenuItem1, Me.VizualKlientiToolStripMenuItem1})
        Me.VizualizovatDataToolStripMenuItem.Name = "VizualizovatDataToolStripMenuItem"
        Me.VizualizovatDataToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.VizualizovatDataToolStripMenuItem.Text = "Vizualizovat data"
        '
        'VizualPečovatelkyToolStripMenuItem1
        '
        Me.VizualPečovatelkyToolStripMenuItem1.Image = Global.PELVALIX.My.Resources.Resources.pracovnik16x16
        Me.VizualPečovatelkyToolStripMenuItem1.Name = "VizualPečovatelkyToolStripMenuItem1"
        Me.VizualPečovatelkyToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.VizualPečovatelkyToolStripMenuItem1.Text = "Pečovatelky"
        '
        'VizualKlientiToolStripMenuItem1
        '
        Me.VizualKlientiToolStripMenuItem1.Image = Global.PELVALIX.My.Resources.Resources.klienti16x16
        Me.VizualKlientiToolStripMenuItem1.Name = "VizualKlientiToolStripMenuItem1"
        Me.VizualKlientiToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.VizualKlientiToolStripMenuItem1.Text = "Klienti"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(241, 6)
        '
        'SpárovatČtečkuToolStripMenuItem
        '
        Me.SpárovatČtečkuToolStripMenuItem.Name = "SpárovatČtečkuToolStripMenuItem"
        Me.SpárovatČtečkuToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.SpárovatČtečkuToolStripMenuItem.Text = "Spárovat čtečku..."
        '
        'InformaceOČtečceToolStripMenuItem
        '
        Me.InformaceOČtečceToolStripMenuItem.Name = "InformaceOČtečceToolStripMenuItem"
        Me.InformaceOČtečceToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.InformaceOČtečceToolStripMenuItem.Text = "Informace o čtečce..."
        '
        'StatistikaToolStripMenuItem
        '
        Me.StatistikaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PowerbenchToolStripMenuItem, Me.ToolStripSeparator31, Me.MPSVToolStripMenuItem, Me.ToolStripSeparator32, Me.SouhrnyToolStripMenuItem, Me.ToolStripSeparator20, Me.GrafyToolStripMenuItem, Me.ToolStripSeparator21, Me.DnůPéčeVObdobíToolStripMenuItem, Me.CenaPéčeToolStripMenuItem, Me.RozborPéčeToolStripMenuItem, Me.ObědyPoOkrscíchToolStripMenuItem, Me.ObědyPoTrasáchToolStripMenuItem, Me.ÚkonyToolStripMenuItem1, Me.PočtyKlientůToolStripMenuItem, Me.PrůměrnýVěkKlientůToolStripMenuItem, Me.PohlavíKlientůToolStripMenuItem, Me.VěkovéRozpětíKlientůToolStripMenuItem, Me.StrávenýČasToolStripMenuItem, Me.AktivníKlientiToolStripMenuItem2, Me.PortfolioSlužebToolStripMenuItem, Me.PortfolioSlužebrozpisToolStripMenuItem, Me.PočetVytvořenýchIPPToolStripMenuItem, Me.VšedníDnyVsSoNeToolStripMenuItem, Me.PouzeFakultativníSlužbyToolStripMenuItem, Me.KartySociálníchSlužebToolStripMenuItem, Me.ToolStripSeparator13, Me.DotaceOdObcíPodleToolStripMenuItem, Me.ToolStripSeparator17})
        Me.StatistikaToolStripMenuItem.Name = "StatistikaToolStripMenuItem"
        Me.StatistikaToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.StatistikaToolStripMenuItem.Text = "S&tatistika"
        '
        'PowerbenchToolStripMenuItem
        '
        Me.PowerbenchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CoJePowerBenchToolStripMenuItem, Me.ChciSePřidatToolStripMenuItem})
        Me.PowerbenchToolStripMenuItem.Name = "PowerbenchToolStripMenuItem"
        Me.PowerbenchToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PowerbenchToolStripMenuItem.Text = "Powerbench"
        '
        'CoJePowerBenchToolStripMenuItem
        '
        Me.CoJePowerBenchToolStripMenuItem.Name = "CoJePowerBenchToolStripMenuItem"
        Me.CoJePowerBenchToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.CoJePowerBenchToolStripMenuItem.Text = "Co je PowerBench..."
        '
        'ChciSePřidatToolStripMenuItem
        '
        Me.ChciSePřidatToolStripMenuItem.Name = "ChciSePřidatToolStripMenuItem"
        Me.ChciSePřidatToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ChciSePřidatToolStripMenuItem.Text = "Chci se přidat..."
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(201, 6)
        '
        'MPSVToolStripMenuItem
        '
        Me.MPSVToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2009ToolStripMenuItem, Me.MPSV2010ToolStripMenuItem, Me.MPSV2011ToolStripMenuItem, Me.MPSV2012ToolStripMenuItem, Me.MPSV2013ToolStripMenuItem, Me.MPSV2014ToolStripMenuItem, Me.MPSV2015ToolStripMenuItem, Me.MPSV2016ToolStripMenuItem, Me.MPSV2017ToolStripMenuItem, Me.MPSV2018ToolStripMenuItem, Me.MPSV2019ToolStripMenuItem, Me.MPSV2020ToolStripMenuItem})
        Me.MPSVToolStripMenuItem.Name = "MPSVToolStripMenuItem"
        Me.MPSVToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.MPSVToolStripMenuItem.Text = "MPSV"
        '
        'MPSV2009ToolStripMenuItem
        '
        Me.MPSV2009ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KontrolaOsobníchČíselToolStripMenuItem, Me.KontrolaPohlavíToolStripMenuItem, Me.KontrolaÚkonůToolStripMenuItem, Me.KontrolaNadmořskéVýškyToolStripMenuItem, Me.ToolStripSeparator33, Me.PodkladyProVýkazToolStripMenuItem})
        Me.MPSV2009ToolStripMenuItem.Name = "MPSV2009ToolStripMenuItem"
        Me.MPSV2009ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2009ToolStripMenuItem.Text = "MPSV 2009"
        '
        'KontrolaOsobníchČíselToolStripMenuItem
        '
        Me.KontrolaOsobníchČíselToolStripMenuItem.Name = "KontrolaOsobníchČíselToolStripMenuItem"
        Me.KontrolaOsobníchČíselToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.KontrolaOsobníchČíselToolStripMenuItem.Text = "Kontrola osobních čísel ..."
        '
        'KontrolaPohlavíToolStripMenuItem
        '
        Me.KontrolaPohlavíToolStripMenuItem.Name = "KontrolaPohlavíToolStripMenuItem"
        Me.KontrolaPohlavíToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.KontrolaPohlavíToolStripMenuItem.Text = "Kontrola pohlaví..."
        '
        'KontrolaÚkonůToolStripMenuItem
        '
        Me.KontrolaÚkonůToolStripMenuItem.Name = "KontrolaÚkonůToolStripMenuItem"
        Me.KontrolaÚkonůToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.KontrolaÚkonůToolStripMenuItem.Text = "Kontrola úkonů..."
        '
        'KontrolaNadmořskéVýškyToolStripMenuItem
        '
        Me.KontrolaNadmořskéVýškyToolStripMenuItem.Name = "KontrolaNadmořskéVýškyToolStripMenuItem"
        Me.KontrolaNadmořskéVýškyToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.KontrolaNadmořskéVýškyToolStripMenuItem.Text = "Kontrola nadmořské výšky..."
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(219, 6)
        '
        'PodkladyProVýkazToolStripMenuItem
        '
        Me.PodkladyProVýkazToolStripMenuItem.Name = "PodkladyProVýkazToolStripMenuItem"
        Me.PodkladyProVýkazToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.PodkladyProVýkazToolStripMenuItem.Text = "Podklady pro výkaz..."
        '
        'MPSV2010ToolStripMenuItem
        '
        Me.MPSV2010ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KontrolaOsobníchČíselToolStripMenuItem1, Me.KontrolaPohlavíToolStripMenuItem1, Me.ToolStripSeparator37, Me.VytiskonoutPodkladyToolStripMenuItem, Me.ToolStripSeparator38, Me.MPSV2010_execute_ToolStripMenuItem})
        Me.MPSV2010ToolStripMenuItem.Name = "MPSV2010ToolStripMenuItem"
        Me.MPSV2010ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2010ToolStripMenuItem.Text = "MPSV 2010"
        '
        'KontrolaOsobníchČíselToolStripMenuItem1
        '
        Me.KontrolaOsobníchČíselToolStripMenuItem1.Name = "KontrolaOsobníchČíselToolStripMenuItem1"
        Me.KontrolaOsobníchČíselToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.KontrolaOsobníchČíselToolStripMenuItem1.Text = "Kontrola osobních čísel ..."
        '
        'KontrolaPohlavíToolStripMenuItem1
        '
        Me.KontrolaPohlavíToolStripMenuItem1.Name = "KontrolaPohlavíToolStripMenuItem1"
        Me.KontrolaPohlavíToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.KontrolaPohlavíToolStripMenuItem1.Text = "Kontrola pohlaví..."
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(206, 6)
        '
        'VytiskonoutPodkladyToolStripMenuItem
        '
        Me.VytiskonoutPodkladyToolStripMenuItem.Name = "VytiskonoutPodkladyToolStripMenuItem"
        Me.VytiskonoutPodkladyToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.VytiskonoutPodkladyToolStripMenuItem.Text = "Vytisknout podklady..."
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(206, 6)
        '
        'MPSV2010_execute_ToolStripMenuItem
        '
        Me.MPSV2010_execute_ToolStripMenuItem.Name = "MPSV2010_execute_ToolStripMenuItem"
        Me.MPSV2010_execute_ToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.MPSV2010_execute_ToolStripMenuItem.Text = "Export dat!"
        '
        'MPSV2011ToolStripMenuItem
        '
        Me.MPSV2011ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2011KontrolaOscis, Me.MPSV2011KontrolaPohlavi, Me.ToolStripSeparator39, Me.MPSV2011Podklady, Me.ToolStripSeparator40, Me.MPSV2011Export})
        Me.MPSV2011ToolStripMenuItem.Name = "MPSV2011ToolStripMenuItem"
        Me.MPSV2011ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2011ToolStripMenuItem.Text = "MPSV 2011"
        '
        'MPSV2011KontrolaOscis
        '
        Me.MPSV2011KontrolaOscis.Name = "MPSV2011KontrolaOscis"
        Me.MPSV2011KontrolaOscis.Size = New System.Drawing.Size(206, 22)
        Me.MPSV2011KontrolaOscis.Text = "Kontrola osobních čísel..."
        '
        'MPSV2011KontrolaPohlavi
        '
        Me.MPSV2011KontrolaPohlavi.Name = "MPSV2011KontrolaPohlavi"
        Me.MPSV2011KontrolaPohlavi.Size = New System.Drawing.Size(206, 22)
        Me.MPSV2011KontrolaPohlavi.Text = "Kontrola pohlaví ..."
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(203, 6)
        '
        'MPSV2011Podklady
        '
        Me.MPSV2011Podklady.Name = "MPSV2011Podklady"
        Me.MPSV2011Podklady.Size = New System.Drawing.Size(206, 22)
        Me.MPSV2011Podklady.Text = "Vytisknout podklady..."
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(203, 6)
        '
        'MPSV2011Export
        '
        Me.MPSV2011Export.Name = "MPSV2011Export"
        Me.MPSV2011Export.Size = New System.Drawing.Size(206, 22)
        Me.MPSV2011Export.Text = "Export dat..."
        '
        'MPSV2012ToolStripMenuItem
        '
        Me.MPSV2012ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2012KontrolaOscis, Me.MPSV2012KontrolaPohlavi, Me.ToolStripSeparator41, Me.MPSV2012Podklady, Me.ToolStripSeparator42, Me.MPSV2012Export})
        Me.MPSV2012ToolStripMenuItem.Name = "MPSV2012ToolStripMenuItem"
        Me.MPSV2012ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2012ToolStripMenuItem.Text = "MPSV 2012"
        '
        'MPSV2012KontrolaOscis
        '
        Me.MPSV2012KontrolaOscis.Name = "MPSV2012KontrolaOscis"
        Me.MPSV2012KontrolaOscis.Size = New System.Drawing.Size(206, 22)
        Me.MPSV2012KontrolaOscis.Text = "Kontrola osobních čísel..."
        '
        'MPSV2012KontrolaPohlavi
        '
        Me.MPSV2012KontrolaPohlavi.Name = "MPSV2012KontrolaPohlavi"
        Me.MPSV2012KontrolaPohlavi.Size = New System.Drawing.Size(206, 22)
        Me.MPSV2012KontrolaPohlavi.Text = "Kontrola pohlaví..."
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(203, 6)
        '
        'MPSV2012Podklady
        '
        Me.MPSV2012Podklady.Name = "MPSV2012Podklady"
        Me.MPSV2012Podklady.Size = New System.Drawing.Size(206, 22)
        Me.MPSV2012Podklady.Text = "Vytisknout podklady"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(203, 6)
        '
        'MPSV2012Export
        '
        Me.MPSV2012Export.Name = "MPSV2012Export"
        Me.MPSV2012Export.Size = New System.Drawing.Size(206, 22)
        Me.MPSV2012Export.Text = "Export dat"
        '
        'MPSV2013ToolStripMenuItem
        '
        Me.MPSV2013ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KontrolaOsobníchČíselToolStripMenuItem2, Me.KontrolaPohlavíToolStripMenuItem2, Me.KontrolaZaměstnancůToolStripMenuItem, Me.ToolStripSeparator44, Me.VytisknoutPodkladyToolStripMenuItem, Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem, Me.ToolStripSeparator45, Me.ExportDatToolStripMenuItem, Me.ExportDatZaměstnancůToolStripMenuItem})
        Me.MPSV2013ToolStripMenuItem.Name = "MPSV2013ToolStripMenuItem"
        Me.MPSV2013ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2013ToolStripMenuItem.Text = "MPSV 2013"
        '
        'KontrolaOsobníchČíselToolStripMenuItem2
        '
        Me.KontrolaOsobníchČíselToolStripMenuItem2.Name = "KontrolaOsobníchČíselToolStripMenuItem2"
        Me.KontrolaOsobníchČíselToolStripMenuItem2.Size = New System.Drawing.Size(251, 22)
        Me.KontrolaOsobníchČíselToolStripMenuItem2.Text = "Kontrola osobních čísel"
        '
        'KontrolaPohlavíToolStripMenuItem2
        '
        Me.KontrolaPohlavíToolStripMenuItem2.Name = "KontrolaPohlavíToolStripMenuItem2"
        Me.KontrolaPohlavíToolStripMenuItem2.Size = New System.Drawing.Size(251, 22)
        Me.KontrolaPohlavíToolStripMenuItem2.Text = "Kontrola pohlaví"
        '
        'KontrolaZaměstnancůToolStripMenuItem
        '
        Me.KontrolaZaměstnancůToolStripMenuItem.Name = "KontrolaZaměstnancůToolStripMenuItem"
        Me.KontrolaZaměstnancůToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.KontrolaZaměstnancůToolStripMenuItem.Text = "Kontrola zaměstnanců"
        '
        'ToolStripSeparator44
        '
        Me.ToolStripSeparator44.Name = "ToolStripSeparator44"
        Me.ToolStripSeparator44.Size = New System.Drawing.Size(248, 6)
        '
        'VytisknoutPodkladyToolStripMenuItem
        '
        Me.VytisknoutPodkladyToolStripMenuItem.Name = "VytisknoutPodkladyToolStripMenuItem"
        Me.VytisknoutPodkladyToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.VytisknoutPodkladyToolStripMenuItem.Text = "Vytisknout podklady"
        '
        'VytisknoutPodkladyZaměstnanciToolStripMenuItem
        '
        Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem.Name = "VytisknoutPodkladyZaměstnanciToolStripMenuItem"
        Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem.Text = "Vytisknout podklady zaměstnanci"
        '
        'ToolStripSeparator45
        '
        Me.ToolStripSeparator45.Name = "ToolStripSeparator45"
        Me.ToolStripSeparator45.Size = New System.Drawing.Size(248, 6)
        '
        'ExportDatToolStripMenuItem
        '
        Me.ExportDatToolStripMenuItem.Name = "ExportDatToolStripMenuItem"
        Me.ExportDatToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.ExportDatToolStripMenuItem.Text = "Export dat"
        '
        'ExportDatZaměstnancůToolStripMenuItem
        '
        Me.ExportDatZaměstnancůToolStripMenuItem.Name = "ExportDatZaměstnancůToolStripMenuItem"
        Me.ExportDatZaměstnancůToolStripMenuItem.Size = New System.Drawing.Size(251, 22)
        Me.ExportDatZaměstnancůToolStripMenuItem.Text = "Export dat zaměstnanců"
        '
        'MPSV2014ToolStripMenuItem
        '
        Me.MPSV2014ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KontrolaOsobníchČíselToolStripMenuItem3, Me.KontrolaPohlavíToolStripMenuItem3, Me.KontrolaZaměstnancůToolStripMenuItem1, Me.ToolStripSeparator46, Me.VytisknoutPodkladyToolStripMenuItem1, Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem1, Me.ToolStripSeparator47, Me.ExportDatToolStripMenuItem1, Me.ExportDatZaměstnancůToolStripMenuItem1})
        Me.MPSV2014ToolStripMenuItem.Name = "MPSV2014ToolStripMenuItem"
        Me.MPSV2014ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2014ToolStripMenuItem.Text = "MPSV 2014"
        '
        'KontrolaOsobníchČíselToolStripMenuItem3
        '
        Me.KontrolaOsobníchČíselToolStripMenuItem3.Name = "KontrolaOsobníchČíselToolStripMenuItem3"
        Me.KontrolaOsobníchČíselToolStripMenuItem3.Size = New System.Drawing.Size(251, 22)
        Me.KontrolaOsobníchČíselToolStripMenuItem3.Text = "Kontrola osobních čísel"
        '
        'KontrolaPohlavíToolStripMenuItem3
        '
        Me.KontrolaPohlavíToolStripMenuItem3.Name = "KontrolaPohlavíToolStripMenuItem3"
        Me.KontrolaPohlavíToolStripMenuItem3.Size = New System.Drawing.Size(251, 22)
        Me.KontrolaPohlavíToolStripMenuItem3.Text = "Kontrola pohlaví"
        '
        'KontrolaZaměstnancůToolStripMenuItem1
        '
        Me.KontrolaZaměstnancůToolStripMenuItem1.Name = "KontrolaZaměstnancůToolStripMenuItem1"
        Me.KontrolaZaměstnancůToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.KontrolaZaměstnancůToolStripMenuItem1.Text = "Kontrola zaměstnanců"
        '
        'ToolStripSeparator46
        '
        Me.ToolStripSeparator46.Name = "ToolStripSeparator46"
        Me.ToolStripSeparator46.Size = New System.Drawing.Size(248, 6)
        '
        'VytisknoutPodkladyToolStripMenuItem1
        '
        Me.VytisknoutPodkladyToolStripMenuItem1.Name = "VytisknoutPodkladyToolStripMenuItem1"
        Me.VytisknoutPodkladyToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.VytisknoutPodkladyToolStripMenuItem1.Text = "Vytisknout podklady"
        '
        'VytisknoutPodkladyZaměstnanciToolStripMenuItem1
        '
        Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem1.Name = "VytisknoutPodkladyZaměstnanciToolStripMenuItem1"
        Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.VytisknoutPodkladyZaměstnanciToolStripMenuItem1.Text = "Vytisknout podklady zaměstnanci"
        '
        'ToolStripSeparator47
        '
        Me.ToolStripSeparator47.Name = "ToolStripSeparator47"
        Me.ToolStripSeparator47.Size = New System.Drawing.Size(248, 6)
        '
        'ExportDatToolStripMenuItem1
        '
        Me.ExportDatToolStripMenuItem1.Name = "ExportDatToolStripMenuItem1"
        Me.ExportDatToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.ExportDatToolStripMenuItem1.Text = "Export dat"
        '
        'ExportDatZaměstnancůToolStripMenuItem1
        '
        Me.ExportDatZaměstnancůToolStripMenuItem1.Name = "ExportDatZaměstnancůToolStripMenuItem1"
        Me.ExportDatZaměstnancůToolStripMenuItem1.Size = New System.Drawing.Size(251, 22)
        Me.ExportDatZaměstnancůToolStripMenuItem1.Text = "Export dat zaměstnanců"
        '
        'MPSV2015ToolStripMenuItem
        '
        Me.MPSV2015ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2015KontrolaOscis, Me.MPSV2015KontrolaPohlavi, Me.MPSV2015KontrolaZamestnancu, Me.ToolStripSeparator51, Me.MPSV2015Podklady, Me.MPSV2015PodkladyZam, Me.ToolStripSeparator50, Me.MPSV2015Export, Me.MPSV2012ExportZam})
        Me.MPSV2015ToolStripMenuItem.Name = "MPSV2015ToolStripMenuItem"
        Me.MPSV2015ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2015ToolStripMenuItem.Text = "MPSV 2015"
        '
        'MPSV2015KontrolaOscis
        '
        Me.MPSV2015KontrolaOscis.Name = "MPSV2015KontrolaOscis"
        Me.MPSV2015KontrolaOscis.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2015KontrolaOscis.Text = "Kontrola osobních čísel"
        '
        'MPSV2015KontrolaPohlavi
        '
        Me.MPSV2015KontrolaPohlavi.Name = "MPSV2015KontrolaPohlavi"
        Me.MPSV2015KontrolaPohlavi.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2015KontrolaPohlavi.Text = "Kontrola pohlaví"
        '
        'MPSV2015KontrolaZamestnancu
        '
        Me.MPSV2015KontrolaZamestnancu.Name = "MPSV2015KontrolaZamestnancu"
        Me.MPSV2015KontrolaZamestnancu.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2015KontrolaZamestnancu.Text = "Kontrola zaměstnanců"
        '
        'ToolStripSeparator51
        '
        Me.ToolStripSeparator51.Name = "ToolStripSeparator51"
        Me.ToolStripSeparator51.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2015Podklady
        '
        Me.MPSV2015Podklady.Name = "MPSV2015Podklady"
        Me.MPSV2015Podklady.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2015Podklady.Text = "Vytisknout podklady"
        '
        'MPSV2015PodkladyZam
        '
        Me.MPSV2015PodkladyZam.Name = "MPSV2015PodkladyZam"
        Me.MPSV2015PodkladyZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2015PodkladyZam.Text = "Vytisknout podklady zaměstnanci"
        '
        'ToolStripSeparator50
        '
        Me.ToolStripSeparator50.Name = "ToolStripSeparator50"
        Me.ToolStripSeparator50.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2015Export
        '
        Me.MPSV2015Export.Name = "MPSV2015Export"
        Me.MPSV2015Export.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2015Export.Text = "Export dat"
        '
        'MPSV2012ExportZam
        '
        Me.MPSV2012ExportZam.Name = "MPSV2012ExportZam"
        Me.MPSV2012ExportZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2012ExportZam.Text = "Export dat zaměstnanců"
        '
        'MPSV2016ToolStripMenuItem
        '
        Me.MPSV2016ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2016KontrolaOscis, Me.MPSV2016KontrolaPohlavi, Me.MPSV2016KontrolaZamestnancu, Me.ToolStripSeparator52, Me.MPSV2016Podklady, Me.MPSV2016PodkladyZam, Me.ToolStripSeparator53, Me.MPSV2016Export, Me.MPSV2016ExportZam, Me.MPSV2016Napoveda})
        Me.MPSV2016ToolStripMenuItem.Name = "MPSV2016ToolStripMenuItem"
        Me.MPSV2016ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2016ToolStripMenuItem.Text = "MPSV 2016"
        '
        'MPSV2016KontrolaOscis
        '
        Me.MPSV2016KontrolaOscis.Name = "MPSV2016KontrolaOscis"
        Me.MPSV2016KontrolaOscis.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2016KontrolaOscis.Text = "Kontrola osobních čísel"
        '
        'MPSV2016KontrolaPohlavi
        '
        Me.MPSV2016KontrolaPohlavi.Name = "MPSV2016KontrolaPohlavi"
        Me.MPSV2016KontrolaPohlavi.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2016KontrolaPohlavi.Text = "Kontrola pohlaví"
        '
        'MPSV2016KontrolaZamestnancu
        '
        Me.MPSV2016KontrolaZamestnancu.Name = "MPSV2016KontrolaZamestnancu"
        Me.MPSV2016KontrolaZamestnancu.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2016KontrolaZamestnancu.Text = "Kontrola zaměstnanců"
        '
        'ToolStripSeparator52
        '
        Me.ToolStripSeparator52.Name = "ToolStripSeparator52"
        Me.ToolStripSeparator52.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2016Podklady
        '
        Me.MPSV2016Podklady.Name = "MPSV2016Podklady"
        Me.MPSV2016Podklady.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2016Podklady.Text = "Vytisknout podklady"
        '
        'MPSV2016PodkladyZam
        '
        Me.MPSV2016PodkladyZam.Name = "MPSV2016PodkladyZam"
        Me.MPSV2016PodkladyZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2016PodkladyZam.Text = "Vytisknout podklady zaměstnanci"
        '
        'ToolStripSeparator53
        '
        Me.ToolStripSeparator53.Name = "ToolStripSeparator53"
        Me.ToolStripSeparator53.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2016Export
        '
        Me.MPSV2016Export.Name = "MPSV2016Export"
        Me.MPSV2016Export.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2016Export.Text = "Export dat"
        '
        'MPSV2016ExportZam
        '
        Me.MPSV2016ExportZam.Name = "MPSV2016ExportZam"
        Me.MPSV2016ExportZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2016ExportZam.Text = "Export dat zaměstnanců"
        '
        'MPSV2016Napoveda
        '
        Me.MPSV2016Napoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.MPSV2016Napoveda.Name = "MPSV2016Napoveda"
        Me.MPSV2016Napoveda.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2016Napoveda.Text = "Nápověda k exportu..."
        '
        'MPSV2017ToolStripMenuItem
        '
        Me.MPSV2017ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2017KontrolaOscis, Me.MPSV2017KontrolaPohlavi, Me.MPSV2017KontrolaZamestnancu, Me.ToolStripSeparator54, Me.MPSV2017Podklady, Me.MPSV2017PodkladyZam, Me.ToolStripSeparator55, Me.MPSV2017Export, Me.MPSV2017ExportZam, Me.MPSV2017Napoveda})
        Me.MPSV2017ToolStripMenuItem.Name = "MPSV2017ToolStripMenuItem"
        Me.MPSV2017ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2017ToolStripMenuItem.Text = "MPSV 2017"
        '
        'MPSV2017KontrolaOscis
        '
        Me.MPSV2017KontrolaOscis.Name = "MPSV2017KontrolaOscis"
        Me.MPSV2017KontrolaOscis.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2017KontrolaOscis.Text = "Kontrola osobních čísel"
        '
        'MPSV2017KontrolaPohlavi
        '
        Me.MPSV2017KontrolaPohlavi.Name = "MPSV2017KontrolaPohlavi"
        Me.MPSV2017KontrolaPohlavi.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2017KontrolaPohlavi.Text = "Kontrola pohlaví"
        '
        'MPSV2017KontrolaZamestnancu
        '
        Me.MPSV2017KontrolaZamestnancu.Name = "MPSV2017KontrolaZamestnancu"
        Me.MPSV2017KontrolaZamestnancu.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2017KontrolaZamestnancu.Text = "Kontrola zaměstnanců"
        '
        'ToolStripSeparator54
        '
        Me.ToolStripSeparator54.Name = "ToolStripSeparator54"
        Me.ToolStripSeparator54.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2017Podklady
        '
        Me.MPSV2017Podklady.Name = "MPSV2017Podklady"
        Me.MPSV2017Podklady.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2017Podklady.Text = "Vytisknout podklady"
        '
        'MPSV2017PodkladyZam
        '
        Me.MPSV2017PodkladyZam.Name = "MPSV2017PodkladyZam"
        Me.MPSV2017PodkladyZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2017PodkladyZam.Text = "Vytisknout podklady zaměstnanci"
        '
        'ToolStripSeparator55
        '
        Me.ToolStripSeparator55.Name = "ToolStripSeparator55"
        Me.ToolStripSeparator55.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2017Export
        '
        Me.MPSV2017Export.Name = "MPSV2017Export"
        Me.MPSV2017Export.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2017Export.Text = "Export dat"
        '
        'MPSV2017ExportZam
        '
        Me.MPSV2017ExportZam.Name = "MPSV2017ExportZam"
        Me.MPSV2017ExportZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2017ExportZam.Text = "Export dat zaměstnanců"
        '
        'MPSV2017Napoveda
        '
        Me.MPSV2017Napoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.MPSV2017Napoveda.Name = "MPSV2017Napoveda"
        Me.MPSV2017Napoveda.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2017Napoveda.Text = "Nápověda k exportu..."
        '
        'MPSV2018ToolStripMenuItem
        '
        Me.MPSV2018ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2018KontrolaOscis, Me.MPSV2018KontrolaPohlavi, Me.MPSV2018KontrolaZamestnancu, Me.ToolStripSeparator56, Me.MPSV2018Podklady, Me.MPSV2018PodkladyZam, Me.ToolStripSeparator57, Me.MPSV2018Export, Me.MPSV2018ExportZam, Me.MPSV2018Napoveda})
        Me.MPSV2018ToolStripMenuItem.Name = "MPSV2018ToolStripMenuItem"
        Me.MPSV2018ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2018ToolStripMenuItem.Text = "MPSV 2018"
        '
        'MPSV2018KontrolaOscis
        '
        Me.MPSV2018KontrolaOscis.Name = "MPSV2018KontrolaOscis"
        Me.MPSV2018KontrolaOscis.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2018KontrolaOscis.Text = "Kontrola osobních čísel"
        '
        'MPSV2018KontrolaPohlavi
        '
        Me.MPSV2018KontrolaPohlavi.Name = "MPSV2018KontrolaPohlavi"
        Me.MPSV2018KontrolaPohlavi.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2018KontrolaPohlavi.Text = "Kontrola pohlaví"
        '
        'MPSV2018KontrolaZamestnancu
        '
        Me.MPSV2018KontrolaZamestnancu.Name = "MPSV2018KontrolaZamestnancu"
        Me.MPSV2018KontrolaZamestnancu.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2018KontrolaZamestnancu.Text = "Kontrola zaměstnanců"
        '
        'ToolStripSeparator56
        '
        Me.ToolStripSeparator56.Name = "ToolStripSeparator56"
        Me.ToolStripSeparator56.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2018Podklady
        '
        Me.MPSV2018Podklady.Name = "MPSV2018Podklady"
        Me.MPSV2018Podklady.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2018Podklady.Text = "Vytisknout podklady"
        '
        'MPSV2018PodkladyZam
        '
        Me.MPSV2018PodkladyZam.Name = "MPSV2018PodkladyZam"
        Me.MPSV2018PodkladyZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2018PodkladyZam.Text = "Vytisknout podklady zaměstnanci"
        '
        'ToolStripSeparator57
        '
        Me.ToolStripSeparator57.Name = "ToolStripSeparator57"
        Me.ToolStripSeparator57.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2018Export
        '
        Me.MPSV2018Export.Name = "MPSV2018Export"
        Me.MPSV2018Export.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2018Export.Text = "Export dat"
        '
        'MPSV2018ExportZam
        '
        Me.MPSV2018ExportZam.Name = "MPSV2018ExportZam"
        Me.MPSV2018ExportZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2018ExportZam.Text = "Export dat zaměstnanců"
        '
        'MPSV2018Napoveda
        '
        Me.MPSV2018Napoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.MPSV2018Napoveda.Name = "MPSV2018Napoveda"
        Me.MPSV2018Napoveda.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2018Napoveda.Text = "Nápověda k exportu..."
        '
        'MPSV2019ToolStripMenuItem
        '
        Me.MPSV2019ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2019KontrolaOscis, Me.MPSV2019KontrolaPohlavi, Me.MPSV2019KontrolaZamestnancu, Me.ToolStripSeparator58, Me.MPSV2019Podklady, Me.MPSV2019PodkladyZam, Me.ToolStripSeparator59, Me.MPSV2019Export, Me.MPSV2019ExportZam, Me.MPSV2019Napoveda})
        Me.MPSV2019ToolStripMenuItem.Name = "MPSV2019ToolStripMenuItem"
        Me.MPSV2019ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2019ToolStripMenuItem.Text = "MPSV 2019"
        '
        'MPSV2019KontrolaOscis
        '
        Me.MPSV2019KontrolaOscis.Name = "MPSV2019KontrolaOscis"
        Me.MPSV2019KontrolaOscis.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2019KontrolaOscis.Text = "Kontrola osobních čísel"
        '
        'MPSV2019KontrolaPohlavi
        '
        Me.MPSV2019KontrolaPohlavi.Name = "MPSV2019KontrolaPohlavi"
        Me.MPSV2019KontrolaPohlavi.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2019KontrolaPohlavi.Text = "Kontrola pohlaví"
        '
        'MPSV2019KontrolaZamestnancu
        '
        Me.MPSV2019KontrolaZamestnancu.Name = "MPSV2019KontrolaZamestnancu"
        Me.MPSV2019KontrolaZamestnancu.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2019KontrolaZamestnancu.Text = "Kontrola zaměstnanců"
        '
        'ToolStripSeparator58
        '
        Me.ToolStripSeparator58.Name = "ToolStripSeparator58"
        Me.ToolStripSeparator58.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2019Podklady
        '
        Me.MPSV2019Podklady.Name = "MPSV2019Podklady"
        Me.MPSV2019Podklady.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2019Podklady.Text = "Vytisknout podklady"
        '
        'MPSV2019PodkladyZam
        '
        Me.MPSV2019PodkladyZam.Name = "MPSV2019PodkladyZam"
        Me.MPSV2019PodkladyZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2019PodkladyZam.Text = "Vytisknout podklady zaměstnanci"
        '
        'ToolStripSeparator59
        '
        Me.ToolStripSeparator59.Name = "ToolStripSeparator59"
        Me.ToolStripSeparator59.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2019Export
        '
        Me.MPSV2019Export.Name = "MPSV2019Export"
        Me.MPSV2019Export.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2019Export.Text = "Export dat"
        '
        'MPSV2019ExportZam
        '
        Me.MPSV2019ExportZam.Name = "MPSV2019ExportZam"
        Me.MPSV2019ExportZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2019ExportZam.Text = "Export dat zaměstnanců"
        '
        'MPSV2019Napoveda
        '
        Me.MPSV2019Napoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.MPSV2019Napoveda.Name = "MPSV2019Napoveda"
        Me.MPSV2019Napoveda.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2019Napoveda.Text = "Nápověda k exportu..."
        '
        'MPSV2020ToolStripMenuItem
        '
        Me.MPSV2020ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MPSV2020KontrolaOscis, Me.MPSV2020KontrolaPohlavi, Me.MPSV2020KontrolaZamestnancu, Me.ToolStripSeparator61, Me.MPSV2020Podklady, Me.MPSV2020PodkladyZam, Me.ToolStripSeparator60, Me.MPSV2020Export, Me.MPSV2020ExportZam, Me.MPSV2020Napoveda})
        Me.MPSV2020ToolStripMenuItem.Name = "MPSV2020ToolStripMenuItem"
        Me.MPSV2020ToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.MPSV2020ToolStripMenuItem.Text = "MPSV 2020"
        '
        'MPSV2020KontrolaOscis
        '
        Me.MPSV2020KontrolaOscis.Name = "MPSV2020KontrolaOscis"
        Me.MPSV2020KontrolaOscis.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2020KontrolaOscis.Text = "Kontrola osobních čísel"
        '
        'MPSV2020KontrolaPohlavi
        '
        Me.MPSV2020KontrolaPohlavi.Name = "MPSV2020KontrolaPohlavi"
        Me.MPSV2020KontrolaPohlavi.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2020KontrolaPohlavi.Text = "Kontrola pohlaví"
        '
        'MPSV2020KontrolaZamestnancu
        '
        Me.MPSV2020KontrolaZamestnancu.Name = "MPSV2020KontrolaZamestnancu"
        Me.MPSV2020KontrolaZamestnancu.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2020KontrolaZamestnancu.Text = "Kontrola zaměstnanců"
        '
        'ToolStripSeparator61
        '
        Me.ToolStripSeparator61.Name = "ToolStripSeparator61"
        Me.ToolStripSeparator61.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2020Podklady
        '
        Me.MPSV2020Podklady.Name = "MPSV2020Podklady"
        Me.MPSV2020Podklady.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2020Podklady.Text = "Vytisknout podklady"
        '
        'MPSV2020PodkladyZam
        '
        Me.MPSV2020PodkladyZam.Name = "MPSV2020PodkladyZam"
        Me.MPSV2020PodkladyZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2020PodkladyZam.Text = "Vytisknout podklady zaměstnanci"
        '
        'ToolStripSeparator60
        '
        Me.ToolStripSeparator60.Name = "ToolStripSeparator60"
        Me.ToolStripSeparator60.Size = New System.Drawing.Size(248, 6)
        '
        'MPSV2020Export
        '
        Me.MPSV2020Export.Name = "MPSV2020Export"
        Me.MPSV2020Export.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2020Export.Text = "Export dat"
        '
        'MPSV2020ExportZam
        '
        Me.MPSV2020ExportZam.Name = "MPSV2020ExportZam"
        Me.MPSV2020ExportZam.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2020ExportZam.Text = "Export dat zaměstnanců"
        '
        'MPSV2020Napoveda
        '
        Me.MPSV2020Napoveda.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.MPSV2020Napoveda.Name = "MPSV2020Napoveda"
        Me.MPSV2020Napoveda.Size = New System.Drawing.Size(251, 22)
        Me.MPSV2020Napoveda.Text = "Nápověda k exportu"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(201, 6)
        '
        'SouhrnyToolStripMenuItem
        '
        Me.SouhrnyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VýkazToolStripMenuItem, Me.ToolStripSeparator18, Me.PočátečníStavToolStripMenuItem, Me.NárůstToolStripMenuItem, Me.ÚbytekToolStripMenuItem, Me.CelkovýStavToolStripMenuItem, Me.CelkovýStavDleOkrskůToolStripMenuItem, Me.CelkovýStavDleObcíToolStripMenuItem, Me.STavKeKonciObdobíToolStripMenuItem, Me.ToolStripSeparator19, Me.PočetSmluvToolStripMenuItem})
        Me.SouhrnyToolStripMenuItem.Name = "SouhrnyToolStripMenuItem"
        Me.SouhrnyToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.SouhrnyToolStripMenuItem.Text = "Souhrny"
        '
        'VýkazToolStripMenuItem
        '
        Me.VýkazToolStripMenuItem.Name = "VýkazToolStripMenuItem"
        Me.VýkazToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.VýkazToolStripMenuItem.Text = "Výkaz"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(194, 6)
        '
        'PočátečníStavToolStripMenuItem
        '
        Me.PočátečníStavToolStripMenuItem.Name = "PočátečníStavToolStripMenuItem"
        Me.PočátečníStavToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.PočátečníStavToolStripMenuItem.Text = "Počáteční stav"
        '
        'NárůstToolStripMenuItem
        '
        Me.NárůstToolStripMenuItem.Name = "NárůstToolStripMenuItem"
        Me.NárůstToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.NárůstToolStripMenuItem.Text = "Nárůst"
        '
        'ÚbytekToolStripMenuItem
        '
        Me.ÚbytekToolStripMenuItem.Name = "ÚbytekToolStripMenuItem"
        Me.ÚbytekToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ÚbytekToolStripMenuItem.Text = "Úbytek"
        '
        'CelkovýStavToolStripMenuItem
        '
        Me.CelkovýStavToolStripMenuItem.Name = "CelkovýStavToolStripMenuItem"
        Me.CelkovýStavToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CelkovýStavToolStripMenuItem.Text = "Celkový stav"
        '
        'CelkovýStavDleOkrskůToolStripMenuItem
        '
        Me.CelkovýStavDleOkrskůToolStripMenuItem.Name = "CelkovýStavDleOkrskůToolStripMenuItem"
        Me.CelkovýStavDleOkrskůToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CelkovýStavDleOkrskůToolStripMenuItem.Text = "Celkový stav dle okrsků"
        '
        'CelkovýStavDleObcíToolStripMenuItem
        '
        Me.CelkovýStavDleObcíToolStripMenuItem.Name = "CelkovýStavDleObcíToolStripMenuItem"
        Me.CelkovýStavDleObcíToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CelkovýStavDleObcíToolStripMenuItem.Text = "Celkový stav dle obcí"
        '
        'STavKeKonciObdobíToolStripMenuItem
        '
        Me.STavKeKonciObdobíToolStripMenuItem.Name = "STavKeKonciObdobíToolStripMenuItem"
        Me.STavKeKonciObdobíToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.STavKeKonciObdobíToolStripMenuItem.Text = "Stav ke konci období"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(194, 6)
        '
        'PočetSmluvToolStripMenuItem
        '
        Me.PočetSmluvToolStripMenuItem.Name = "PočetSmluvToolStripMenuItem"
        Me.PočetSmluvToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.PočetSmluvToolStripMenuItem.Text = "Počet smluv"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(201, 6)
        '
        'GrafyToolStripMenuItem
        '
        Me.GrafyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.graf16x16
        Me.GrafyToolStripMenuItem.Name = "GrafyToolStripMenuItem"
        Me.GrafyToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.GrafyToolStripMenuItem.Text = "Grafy"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(201, 6)
        '
        'DnůPéčeVObdobíToolStripMenuItem
        '
        Me.DnůPéčeVObdobíToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DnůPéčeVObdobiToolStripMenuItem, Me.DnuPeceZaRokToolStripMenuItem})
        Me.DnůPéčeVObdobíToolStripMenuItem.Name = "DnůPéčeVObdobíToolStripMenuItem"
        Me.DnůPéčeVObdobíToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.DnůPéčeVObdobíToolStripMenuItem.Text = "Dnů péče"
        '
        'DnůPéčeVObdobiToolStripMenuItem
        '
        Me.DnůPéčeVObdobiToolStripMenuItem.Name = "DnůPéčeVObdobiToolStripMenuItem"
        Me.DnůPéčeVObdobiToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.DnůPéčeVObdobiToolStripMenuItem.Text = "V období"
        '
        'DnuPeceZaRokToolStripMenuItem
        '
        Me.DnuPeceZaRokToolStripMenuItem.Name = "DnuPeceZaRokToolStripMenuItem"
        Me.DnuPeceZaRokToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.DnuPeceZaRokToolStripMenuItem.Text = "Za rok"
        '
        'CenaPéčeToolStripMenuItem
        '
        Me.CenaPéčeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CenaPeceSubToolStripMenuItem1, Me.RocniCenaPeceToolStripMenuItem})
        Me.CenaPéčeToolStripMenuItem.Name = "CenaPéčeToolStripMenuItem"
        Me.CenaPéčeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CenaPéčeToolStripMenuItem.Text = "Cena péče"
        '
        'CenaPeceSubToolStripMenuItem1
        '
        Me.CenaPeceSubToolStripMenuItem1.Name = "CenaPeceSubToolStripMenuItem1"
        Me.CenaPeceSubToolStripMenuItem1.Size = New System.Drawing.Size(266, 22)
        Me.CenaPeceSubToolStripMenuItem1.Text = "Cena péče"
        '
        'RocniCenaPeceToolStripMenuItem
        '
        Me.RocniCenaPeceToolStripMenuItem.Name = "RocniCenaPeceToolStripMenuItem"
        Me.RocniCenaPeceToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.RocniCenaPeceToolStripMenuItem.Text = "Roční cena péče dle klienta a měsíce"
        '
        'RozborPéčeToolStripMenuItem
        '
        Me.RozborPéčeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.XToolStripMenuItem, Me.OkrsekADPSToolStripMenuItem, Me.ObecníÚřadToolStripMenuItem, Me.VšechnyOkrskyToolStripMenuItem, Me.VšechnyObecníÚřadyToolStripMenuItem, Me.TabulkaExcelToolStripMenuItem, Me.TabulkaSKSSExcelToolStripMenuItem})
        Me.RozborPéčeToolStripMenuItem.Name = "RozborPéčeToolStripMenuItem"
        Me.RozborPéčeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.RozborPéčeToolStripMenuItem.Text = "Rozbor péče..."
        '
        'XToolStripMenuItem
        '
        Me.XToolStripMenuItem.Name = "XToolStripMenuItem"
        Me.XToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.XToolStripMenuItem.Text = "Okrsek..."
        '
        'OkrsekADPSToolStripMenuItem
        '
        Me.OkrsekADPSToolStripMenuItem.Name = "OkrsekADPSToolStripMenuItem"
        Me.OkrsekADPSToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.OkrsekADPSToolStripMenuItem.Text = "Okrsek a DPS..."
        '
        'ObecníÚřadToolStripMenuItem
        '
        Me.ObecníÚřadToolStripMenuItem.Name = "ObecníÚřadToolStripMenuItem"
        Me.ObecníÚřadToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ObecníÚřadToolStripMenuItem.Text = "Obecní úřad..."
        '
        'VšechnyOkrskyToolStripMenuItem
        '
        Me.VšechnyOkrskyToolStripMenuItem.Name = "VšechnyOkrskyToolStripMenuItem"
        Me.VšechnyOkrskyToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.VšechnyOkrskyToolStripMenuItem.Text = "Všechny okrsky..."
        '
        'VšechnyObecníÚřadyToolStripMenuItem
        '
        Me.VšechnyObecníÚřadyToolStripMenuItem.Name = "VšechnyObecníÚřadyToolStripMenuItem"
        Me.VšechnyObecníÚřadyToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.VšechnyObecníÚřadyToolStripMenuItem.Text = "Všechny obecní úřady..."
        '
        'TabulkaExcelToolStripMenuItem
        '
        Me.TabulkaExcelToolStripMenuItem.Name = "TabulkaExcelToolStripMenuItem"
        Me.TabulkaExcelToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.TabulkaExcelToolStripMenuItem.Text = "Tabulka (Excel)..."
        '
        'TabulkaSKSSExcelToolStripMenuItem
        '
        Me.TabulkaSKSSExcelToolStripMenuItem.Name = "TabulkaSKSSExcelToolStripMenuItem"
        Me.TabulkaSKSSExcelToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.TabulkaSKSSExcelToolStripMenuItem.Text = "Tabulka s KSS (Excel)"
        '
        'ObědyPoOkrscíchToolStripMenuItem
        '
        Me.ObědyPoOkrscíchToolStripMenuItem.Name = "ObědyPoOkrscíchToolStripMenuItem"
        Me.ObědyPoOkrscíchToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ObědyPoOkrscíchToolStripMenuItem.Text = "Obědy po okrscích"
        '
        'ObědyPoTrasáchToolStripMenuItem
        '
        Me.ObědyPoTrasáchToolStripMenuItem.Name = "ObědyPoTrasáchToolStripMenuItem"
        Me.ObědyPoTrasáchToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ObědyPoTrasáchToolStripMenuItem.Text = "Obědy po trasách"
        '
        'ÚkonyToolStripMenuItem1
        '
        Me.ÚkonyToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PoObcíchToolStripMenuItem, Me.PoOkrscíchToolStripMenuItem, Me.PoOkrscíchAKlientechToolStripMenuItem, Me.PodleZkratekToolStripMenuItem, Me.SouhrnněToolStripMenuItem, Me.KombinaceÚkonůToolStripMenuItem, Me.DleFormyToolStripMenuItem, Me.FormyCelkemToolStripMenuItem})
        Me.ÚkonyToolStripMenuItem1.Name = "ÚkonyToolStripMenuItem1"
        Me.ÚkonyToolStripMenuItem1.Size = New System.Drawing.Size(204, 22)
        Me.ÚkonyToolStripMenuItem1.Text = "Úkony"
        '
        'PoObcíchToolStripMenuItem
        '
        Me.PoObcíchToolStripMenuItem.Name = "PoObcíchToolStripMenuItem"
        Me.PoObcíchToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.PoObcíchToolStripMenuItem.Text = "Po obcích ..."
        '
        'PoOkrscíchToolStripMenuItem
        '
        Me.PoOkrscíchToolStripMenuItem.Name = "PoOkrscíchToolStripMenuItem"
        Me.PoOkrscíchToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.PoOkrscíchToolStripMenuItem.Text = "Po okrscích ..."
        '
        'PoOkrscíchAKlientechToolStripMenuItem
        '
        Me.PoOkrscíchAKlientechToolStripMenuItem.Name = "PoOkrscíchAKlientechToolStripMenuItem"
        Me.PoOkrscíchAKlientechToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.PoOkrscíchAKlientechToolStripMenuItem.Text = "Po okrscích a klientech ..."
        '
        'PodleZkratekToolStripMenuItem
        '
        Me.PodleZkratekToolStripMenuItem.Name = "PodleZkratekToolStripMenuItem"
        Me.PodleZkratekToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.PodleZkratekToolStripMenuItem.Text = "Podle zkratek ..."
        '
        'SouhrnněToolStripMenuItem
        '
        Me.SouhrnněToolStripMenuItem.Name = "SouhrnněToolStripMenuItem"
        Me.SouhrnněToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.SouhrnněToolStripMenuItem.Text = "Souhrnně ..."
        '
        'KombinaceÚkonůToolStripMenuItem
        '
        Me.KombinaceÚkonůToolStripMenuItem.Name = "KombinaceÚkonůToolStripMenuItem"
        Me.KombinaceÚkonůToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.KombinaceÚkonůToolStripMenuItem.Text = "Kombinace úkonů ..."
        '
        'DleFormyToolStripMenuItem
        '
        Me.DleFormyToolStripMenuItem.Name = "DleFormyToolStripMenuItem"
        Me.DleFormyToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DleFormyToolStripMenuItem.Text = "Dle formy..."
        '
        'FormyCelkemToolStripMenuItem
        '
        Me.FormyCelkemToolStripMenuItem.Name = "FormyCelkemToolStripMenuItem"
        Me.FormyCelkemToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.FormyCelkemToolStripMenuItem.Text = "Formy celkem..."
        '
        'PočtyKlientůToolStripMenuItem
        '
        Me.PočtyKlientůToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PodleOkrskůToolStripMenuItem, Me.PodleObcíToolStripMenuItem})
        Me.PočtyKlientůToolStripMenuItem.Name = "PočtyKlientůToolStripMenuItem"
        Me.PočtyKlientůToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PočtyKlientůToolStripMenuItem.Text = "Počty klientů"
        '
        'PodleOkrskůToolStripMenuItem
        '
        Me.PodleOkrskůToolStripMenuItem.Name = "PodleOkrskůToolStripMenuItem"
        Me.PodleOkrskůToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.PodleOkrskůToolStripMenuItem.Text = "Podle okrsků"
        '
        'PodleObcíToolStripMenuItem
        '
        Me.PodleObcíToolStripMenuItem.Name = "PodleObcíToolStripMenuItem"
        Me.PodleObcíToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.PodleObcíToolStripMenuItem.Text = "Podle obcí"
        '
        'PrůměrnýVěkKlientůToolStripMenuItem
        '
        Me.PrůměrnýVěkKlientůToolStripMenuItem.Name = "PrůměrnýVěkKlientůToolStripMenuItem"
        Me.PrůměrnýVěkKlientůToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PrůměrnýVěkKlientůToolStripMenuItem.Text = "Průměrný věk klientů"
        '
        'PohlavíKlientůToolStripMenuItem
        '
        Me.PohlavíKlientůToolStripMenuItem.Name = "PohlavíKlientůToolStripMenuItem"
        Me.PohlavíKlientůToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PohlavíKlientůToolStripMenuItem.Text = "Pohlaví klientů"
        '
        'VěkovéRozpětíKlientůToolStripMenuItem
        '
        Me.VěkovéRozpětíKlientůToolStripMenuItem.Name = "VěkovéRozpětíKlientůToolStripMenuItem"
        Me.VěkovéRozpětíKlientůToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.VěkovéRozpětíKlientůToolStripMenuItem.Text = "Věkové rozpětí klientů"
        '
        'StrávenýČasToolStripMenuItem
        '
        Me.StrávenýČasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NastavitOdhadyToolStripMenuItem, Me.ZobrazitVýsledkyToolStripMenuItem, Me.ZobrazitVýsledkynaležatoToolStripMenuItem, Me.ZobrazitPodkladyToolStripMenuItem})
        Me.StrávenýČasToolStripMenuItem.Name = "StrávenýČasToolStripMenuItem"
        Me.StrávenýČasToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.StrávenýČasToolStripMenuItem.Text = "Strávený čas"
        '
        'NastavitOdhadyToolStripMenuItem
        '
        Me.NastavitOdhadyToolStripMenuItem.Name = "NastavitOdhadyToolStripMenuItem"
        Me.NastavitOdhadyToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.NastavitOdhadyToolStripMenuItem.Text = "Nastavit odhady"
        Me.NastavitOdhadyToolStripMenuItem.Visible = False
        '
        'ZobrazitVýsledkyToolStripMenuItem
        '
        Me.ZobrazitVýsledkyToolStripMenuItem.Name = "ZobrazitVýsledkyToolStripMenuItem"
        Me.ZobrazitVýsledkyToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ZobrazitVýsledkyToolStripMenuItem.Text = "Zobrazit výsledky"
        '
        'ZobrazitVýsledkynaležatoToolStripMenuItem
        '
        Me.ZobrazitVýsledkynaležatoToolStripMenuItem.Name = "ZobrazitVýsledkynaležatoToolStripMenuItem"
        Me.ZobrazitVýsledkynaležatoToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ZobrazitVýsledkynaležatoToolStripMenuItem.Text = "Zobrazit výsledky (naležato)"
        '
        'ZobrazitPodkladyToolStripMenuItem
        '
        Me.ZobrazitPodkladyToolStripMenuItem.Name = "ZobrazitPodkladyToolStripMenuItem"
        Me.ZobrazitPodkladyToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ZobrazitPodkladyToolStripMenuItem.Text = "Zobrazit podklady"
        '
        'AktivníKlientiToolStripMenuItem2
        '
        Me.AktivníKlientiToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AktivníKlientiToolStripMenuItem, Me.AktivniKlientiPodleObciToolStripMenuItem, Me.ToolStripSeparator43, Me.DenníPočtyKlientůToolStripMenuItem})
        Me.AktivníKlientiToolStripMenuItem2.Name = "AktivníKlientiToolStripMenuItem2"
        Me.AktivníKlientiToolStripMenuItem2.Size = New System.Drawing.Size(204, 22)
        Me.AktivníKlientiToolStripMenuItem2.Text = "Aktivní klienti"
        '
        'AktivníKlientiToolStripMenuItem
        '
        Me.AktivníKlientiToolStripMenuItem.Name = "AktivníKlientiToolStripMenuItem"
        Me.AktivníKlientiToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AktivníKlientiToolStripMenuItem.Text = "Podle okrsků"
        '
        'AktivniKlientiPodleObciToolStripMenuItem
        '
        Me.AktivniKlientiPodleObciToolStripMenuItem.Name = "AktivniKlientiPodleObciToolStripMenuItem"
        Me.AktivniKlientiPodleObciToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AktivniKlientiPodleObciToolStripMenuItem.Text = "Podle obcí"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(174, 6)
        '
        'DenníPočtyKlientůToolStripMenuItem
        '
        Me.DenníPočtyKlientůToolStripMenuItem.Name = "DenníPočtyKlientůToolStripMenuItem"
        Me.DenníPočtyKlientůToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DenníPočtyKlientůToolStripMenuItem.Text = "Denní počty klientů"
        '
        'PortfolioSlužebToolStripMenuItem
        '
        Me.PortfolioSlužebToolStripMenuItem.Name = "PortfolioSlužebToolStripMenuItem"
        Me.PortfolioSlužebToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PortfolioSlužebToolStripMenuItem.Text = "Portfolio služeb"
        '
        'PortfolioSlužebrozpisToolStripMenuItem
        '
        Me.PortfolioSlužebrozpisToolStripMenuItem.Name = "PortfolioSlužebrozpisToolStripMenuItem"
        Me.PortfolioSlužebrozpisToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PortfolioSlužebrozpisToolStripMenuItem.Text = "Portfolio služeb (rozpis)"
        '
        'PočetVytvořenýchIPPToolStripMenuItem
        '
        Me.PočetVytvořenýchIPPToolStripMenuItem.Name = "PočetVytvořenýchIPPToolStripMenuItem"
        Me.PočetVytvořenýchIPPToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PočetVytvořenýchIPPToolStripMenuItem.Text = "Počet vytvořených IPP"
        '
        'VšedníDnyVsSoNeToolStripMenuItem
        '
        Me.VšedníDnyVsSoNeToolStripMenuItem.Name = "VšedníDnyVsSoNeToolStripMenuItem"
        Me.VšedníDnyVsSoNeToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.VšedníDnyVsSoNeToolStripMenuItem.Text = "Všední dny vs. So+Ne"
        '
        'PouzeFakultativníSlužbyToolStripMenuItem
        '
        Me.PouzeFakultativníSlužbyToolStripMenuItem.Name = "PouzeFakultativníSlužbyToolStripMenuItem"
        Me.PouzeFakultativníSlužbyToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.PouzeFakultativníSlužbyToolStripMenuItem.Text = "Pouze fakultativní služby"
        '
        'KartySociálníchSlužebToolStripMenuItem
        '
        Me.KartySociálníchSlužebToolStripMenuItem.Name = "KartySociálníchSlužebToolStripMenuItem"
        Me.KartySociálníchSlužebToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.KartySociálníchSlužebToolStripMenuItem.Text = "Karty sociálních služeb"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(201, 6)
        '
        'DotaceOdObcíPodleToolStripMenuItem
        '
        Me.DotaceOdObcíPodleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DotacePodleKlientůToolStripMenuItem, Me.DotacePodleÚkonůToolStripMenuItem, Me.DotacePodleKlientůAÚkonůToolStripMenuItem})
        Me.DotaceOdObcíPodleToolStripMenuItem.Name = "DotaceOdObcíPodleToolStripMenuItem"
        Me.DotaceOdObcíPodleToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.DotaceOdObcíPodleToolStripMenuItem.Text = "Dotace od obcí podle..."
        '
        'DotacePodleKlientůToolStripMenuItem
        '
        Me.DotacePodleKlientůToolStripMenuItem.Name = "DotacePodleKlientůToolStripMenuItem"
        Me.DotacePodleKlientůToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DotacePodleKlientůToolStripMenuItem.Text = "Klientů"
        '
        'DotacePodleÚkonůToolStripMenuItem
        '
        Me.DotacePodleÚkonůToolStripMenuItem.Name = "DotacePodleÚkonůToolStripMenuItem"
        Me.DotacePodleÚkonůToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DotacePodleÚkonůToolStripMenuItem.Text = "Úkonů"
        '
        'DotacePodleKlientůAÚkonůToolStripMenuItem
        '
        Me.DotacePodleKlientůAÚkonůToolStripMenuItem.Name = "DotacePodleKlientůAÚkonůToolStripMenuItem"
        Me.DotacePodleKlientůAÚkonůToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DotacePodleKlientůAÚkonůToolStripMenuItem.Text = "Klientů a úkonů"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(201, 6)
        '
        'KrajeToolStripMenuItem
        '
        Me.KrajeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuKrajePraha, Me.mnuKrajeStredocesky, Me.mnuKrajeJihocesky, Me.mnuKrajePlzensky, Me.mnuKrajeKarlovarsky, Me.mnuKrajeUstecky, Me.mnuKrajeValnomexky, Me.mnuKrajeKralovehradecky, Me.mnuKrajePardubicky, Me.mnuKrajeOlomoucky, Me.mnuKrajeMoravskoslezsky, Me.mnuKrajeJihomoravsky, Me.mnuKrajeZlinsky, Me.mnuKrajeVysocina})
        Me.KrajeToolStripMenuItem.Name = "KrajeToolStripMenuItem"
        Me.KrajeToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.KrajeToolStripMenuItem.Text = "Kraje"
        '
        'mnuKrajePraha
        '
        Me.mnuKrajePraha.Name = "mnuKrajePraha"
        Me.mnuKrajePraha.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajePraha.Tag = "1"
        Me.mnuKrajePraha.Text = "Praha"
        '
        'mnuKrajeStredocesky
        '
        Me.mnuKrajeStredocesky.Name = "mnuKrajeStredocesky"
        Me.mnuKrajeStredocesky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeStredocesky.Tag = "2"
        Me.mnuKrajeStredocesky.Text = "Středočeský"
        '
        'mnuKrajeJihocesky
        '
        Me.mnuKrajeJihocesky.Name = "mnuKrajeJihocesky"
        Me.mnuKrajeJihocesky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeJihocesky.Tag = "3"
        Me.mnuKrajeJihocesky.Text = "Jihočeský"
        '
        'mnuKrajePlzensky
        '
        Me.mnuKrajePlzensky.Name = "mnuKrajePlzensky"
        Me.mnuKrajePlzensky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajePlzensky.Tag = "4"
        Me.mnuKrajePlzensky.Text = "Plzeňský"
        '
        'mnuKrajeKarlovarsky
        '
        Me.mnuKrajeKarlovarsky.Name = "mnuKrajeKarlovarsky"
        Me.mnuKrajeKarlovarsky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeKarlovarsky.Tag = "5"
        Me.mnuKrajeKarlovarsky.Text = "Karlovarský"
        '
        'mnuKrajeUstecky
        '
        Me.mnuKrajeUstecky.Name = "mnuKrajeUstecky"
        Me.mnuKrajeUstecky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeUstecky.Tag = "6"
        Me.mnuKrajeUstecky.Text = "Ústecký"
        '
        'mnuKrajeValnomexky
        '
        Me.mnuKrajeValnomexky.Name = "mnuKrajeValnomexky"
        Me.mnuKrajeValnomexky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeValnomexky.Tag = "7"
        Me.mnuKrajeValnomexky.Text = "Valnomexký"
        '
        'mnuKrajeKralovehradecky
        '
        Me.mnuKrajeKralovehradecky.Name = "mnuKrajeKralovehradecky"
        Me.mnuKrajeKralovehradecky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeKralovehradecky.Tag = "8"
        Me.mnuKrajeKralovehradecky.Text = "Královéhradecký"
        '
        'mnuKrajePardubicky
        '
        Me.mnuKrajePardubicky.Name = "mnuKrajePardubicky"
        Me.mnuKrajePardubicky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajePardubicky.Tag = "9"
        Me.mnuKrajePardubicky.Text = "Pardubický"
        '
        'mnuKrajeOlomoucky
        '
        Me.mnuKrajeOlomoucky.Name = "mnuKrajeOlomoucky"
        Me.mnuKrajeOlomoucky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeOlomoucky.Tag = "10"
        Me.mnuKrajeOlomoucky.Text = "Olomoucký"
        '
        'mnuKrajeMoravskoslezsky
        '
        Me.mnuKrajeMoravskoslezsky.Name = "mnuKrajeMoravskoslezsky"
        Me.mnuKrajeMoravskoslezsky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeMoravskoslezsky.Tag = "11"
        Me.mnuKrajeMoravskoslezsky.Text = "Moravskoslezský"
        '
        'mnuKrajeJihomoravsky
        '
        Me.mnuKrajeJihomoravsky.Name = "mnuKrajeJihomoravsky"
        Me.mnuKrajeJihomoravsky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeJihomoravsky.Tag = "12"
        Me.mnuKrajeJihomoravsky.Text = "Jihomoravský"
        '
        'mnuKrajeZlinsky
        '
        Me.mnuKrajeZlinsky.Name = "mnuKrajeZlinsky"
        Me.mnuKrajeZlinsky.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeZlinsky.Tag = "13"
        Me.mnuKrajeZlinsky.Text = "Zlínský"
        '
        'mnuKrajeVysocina
        '
        Me.mnuKrajeVysocina.Name = "mnuKrajeVysocina"
        Me.mnuKrajeVysocina.Size = New System.Drawing.Size(162, 22)
        Me.mnuKrajeVysocina.Tag = "14"
        Me.mnuKrajeVysocina.Text = "Vysočina"
        '
        'NastaveníToolStripMenuItem
        '
        Me.NastaveníToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ČíselníkyToolStripMenuItem, Me.ToolStripSeparator22, Me.ÚkonyToolStripMenuItem, Me.SkupinyÚkonůToolStripMenuItem, Me.KategorieÚkonůToolStripMenuItem, Me.TypyObědůToolStripMenuItem, Me.ToolStripSeparator23, Me.OsobníCíleToolStripMenuItem, Me.PlatyPracovníkůToolStripMenuItem, Me.ŽivotníMnimaToolStripMenuItem, Me.PřispěvovateléToolStripMenuItem, Me.ZpůsobÚhradyToolStripMenuItem, Me.ToolStripSeparator24, Me.HromadnáZměnaToolStripMenuItem, Me.ToolStripSeparator27, Me.OKPoskytovatelToolStripMenuItem, Me.ToolStripSeparator36, Me.S3ToolStripMenuItem, Me.MožnostiToolStripMenuItem})
        Me.NastaveníToolStripMenuItem.Name = "NastaveníToolStripMenuItem"
        Me.NastaveníToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.NastaveníToolStripMenuItem.Text = "&Nastavení"
        '
        'ČíselníkyToolStripMenuItem
        '
        Me.ČíselníkyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZapůjčenýKlíčToolStripMenuItem, Me.DůchodToolStripMenuItem, Me.TypBytuToolStripMenuItem, Me.VelikostBytuToolStripMenuItem, Me.PohyblivostToolStripMenuItem, Me.DietaToolStripMenuItem, Me.LékařToolStripMenuItem, Me.DůvodUkončeníToolStripMenuItem, Me.PracovníZařazeníToolStripMenuItem, Me.PracovištěDPSToolStripMenuItem, Me.OkrskyToolStripMenuItem, Me.RozvozovéTrasyToolStripMenuItem, Me.SvátkyToolStripMenuItem, Me.PokladnyToolStripMenuItem, Me.CílovéSkupinyToolStripMenuItem, Me.JakSeONásDozvěděliToolStripMenuItem, Me.TextyZáznamůToolStripMenuItem})
        Me.ČíselníkyToolStripMenuItem.Name = "ČíselníkyToolStripMenuItem"
        Me.ČíselníkyToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ČíselníkyToolStripMenuItem.Text = "Číselníky"
        '
        'ZapůjčenýKlíčToolStripMenuItem
        '
        Me.ZapůjčenýKlíčToolStripMenuItem.Name = "ZapůjčenýKlíčToolStripMenuItem"
        Me.ZapůjčenýKlíčToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ZapůjčenýKlíčToolStripMenuItem.Text = "Zapůjčený klíč"
        '
        'DůchodToolStripMenuItem
        '
        Me.DůchodToolStripMenuItem.Name = "DůchodToolStripMenuItem"
        Me.DůchodToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DůchodToolStripMenuItem.Text = "Důchod"
        '
        'TypBytuToolStripMenuItem
        '
        Me.TypBytuToolStripMenuItem.Name = "TypBytuToolStripMenuItem"
        Me.TypBytuToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.TypBytuToolStripMenuItem.Text = "Typ bytu"
        '
        'VelikostBytuToolStripMenuItem
        '
        Me.VelikostBytuToolStripMenuItem.Name = "VelikostBytuToolStripMenuItem"
        Me.VelikostBytuToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.VelikostBytuToolStripMenuItem.Text = "Velikost bytu"
        '
        'PohyblivostToolStripMenuItem
        '
        Me.PohyblivostToolStripMenuItem.Name = "PohyblivostToolStripMenuItem"
        Me.PohyblivostToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.PohyblivostToolStripMenuItem.Text = "Pohyblivost"
        '
        'DietaToolStripMenuItem
        '
        Me.DietaToolStripMenuItem.Name = "DietaToolStripMenuItem"
        Me.DietaToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DietaToolStripMenuItem.Text = "Dieta"
        '
        'LékařToolStripMenuItem
        '
        Me.LékařToolStripMenuItem.Name = "LékařToolStripMenuItem"
        Me.LékařToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.LékařToolStripMenuItem.Text = "Lékař"
        '
        'DůvodUkončeníToolStripMenuItem
        '
        Me.DůvodUkončeníToolStripMenuItem.Name = "DůvodUkončeníToolStripMenuItem"
        Me.DůvodUkončeníToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DůvodUkončeníToolStripMenuItem.Text = "Důvod ukončení"
        '
        'PracovníZařazeníToolStripMenuItem
        '
        Me.PracovníZařazeníToolStripMenuItem.Name = "PracovníZařazeníToolStripMenuItem"
        Me.PracovníZařazeníToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.PracovníZařazeníToolStripMenuItem.Text = "Pracovní zařazení"
        '
        'PracovištěDPSToolStripMenuItem
        '
        Me.PracovištěDPSToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.pracoviste16x16
        Me.PracovištěDPSToolStripMenuItem.Name = "PracovištěDPSToolStripMenuItem"
        Me.PracovištěDPSToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.PracovištěDPSToolStripMenuItem.Text = "Pracoviště / DPS"
        '
        'OkrskyToolStripMenuItem
        '
        Me.OkrskyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.okrsek16x16
        Me.OkrskyToolStripMenuItem.Name = "OkrskyToolStripMenuItem"
        Me.OkrskyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.OkrskyToolStripMenuItem.Text = "Okrsky"
        '
        'RozvozovéTrasyToolStripMenuItem
        '
        Me.RozvozovéTrasyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.auto_gray16x16
        Me.RozvozovéTrasyToolStripMenuItem.Name = "RozvozovéTrasyToolStripMenuItem"
        Me.RozvozovéTrasyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.RozvozovéTrasyToolStripMenuItem.Text = "Rozvozové trasy"
        '
        'SvátkyToolStripMenuItem
        '
        Me.SvátkyToolStripMenuItem.Name = "SvátkyToolStripMenuItem"
        Me.SvátkyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SvátkyToolStripMenuItem.Text = "Svátky"
        '
        'PokladnyToolStripMenuItem
        '
        Me.PokladnyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.pokladna16x161
        Me.PokladnyToolStripMenuItem.Name = "PokladnyToolStripMenuItem"
        Me.PokladnyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.PokladnyToolStripMenuItem.Text = "Pokladny"
        '
        'CílovéSkupinyToolStripMenuItem
        '
        Me.CílovéSkupinyToolStripMenuItem.Name = "CílovéSkupinyToolStripMenuItem"
        Me.CílovéSkupinyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.CílovéSkupinyToolStripMenuItem.Text = "Cílové skupiny"
        '
        'JakSeONásDozvěděliToolStripMenuItem
        '
        Me.JakSeONásDozvěděliToolStripMenuItem.Name = "JakSeONásDozvěděliToolStripMenuItem"
        Me.JakSeONásDozvěděliToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.JakSeONásDozvěděliToolStripMenuItem.Text = "Jak se o nás dozvěděli"
        '
        'TextyZáznamůToolStripMenuItem
        '
        Me.TextyZáznamůToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.kontrola16x16
        Me.TextyZáznamůToolStripMenuItem.Name = "TextyZáznamůToolStripMenuItem"
        Me.TextyZáznamůToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.TextyZáznamůToolStripMenuItem.Text = "Texty záznamů"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(177, 6)
        '
        'ÚkonyToolStripMenuItem
        '
        Me.ÚkonyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.ukony16x16
        Me.ÚkonyToolStripMenuItem.Name = "ÚkonyToolStripMenuItem"
        Me.ÚkonyToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ÚkonyToolStripMenuItem.Text = "Úkony"
        '
        'SkupinyÚkonůToolStripMenuItem
        '
        Me.SkupinyÚkonůToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.skupiny16x16
        Me.SkupinyÚkonůToolStripMenuItem.Name = "SkupinyÚkonůToolStripMenuItem"
        Me.SkupinyÚkonůToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SkupinyÚkonůToolStripMenuItem.Text = "Skupiny úkonů"
        '
        'KategorieÚkonůToolStripMenuItem
        '
        Me.KategorieÚkonůToolStripMenuItem.Name = "KategorieÚkonůToolStripMenuItem"
        Me.KategorieÚkonůToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KategorieÚkonůToolStripMenuItem.Text = "Kategorie úkonů"
        '
        'TypyObědůToolStripMenuItem
        '
        Me.TypyObědůToolStripMenuItem.Name = "TypyObědůToolStripMenuItem"
        Me.TypyObědůToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TypyObědůToolStripMenuItem.Text = "Typy obědů"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(177, 6)
        '
        'OsobníCíleToolStripMenuItem
        '
        Me.OsobníCíleToolStripMenuItem.Name = "OsobníCíleToolStripMenuItem"
        Me.OsobníCíleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OsobníCíleToolStripMenuItem.Text = "Osobní cíle"
        '
        'PlatyPracovníkůToolStripMenuItem
        '
        Me.PlatyPracovníkůToolStripMenuItem.Name = "PlatyPracovníkůToolStripMenuItem"
        Me.PlatyPracovníkůToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PlatyPracovníkůToolStripMenuItem.Text = "Platy pracovníků"
        '
        'ŽivotníMnimaToolStripMenuItem
        '
        Me.ŽivotníMnimaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NaVýživuToolStripMenuItem, Me.NaDomácnostToolStripMenuItem})
        Me.ŽivotníMnimaToolStripMenuItem.Name = "ŽivotníMnimaToolStripMenuItem"
        Me.ŽivotníMnimaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ŽivotníMnimaToolStripMenuItem.Text = "Životní minima"
        '
        'NaVýživuToolStripMenuItem
        '
        Me.NaVýživuToolStripMenuItem.Name = "NaVýživuToolStripMenuItem"
        Me.NaVýživuToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NaVýživuToolStripMenuItem.Text = "Na výživu"
        '
        'NaDomácnostToolStripMenuItem
        '
        Me.NaDomácnostToolStripMenuItem.Name = "NaDomácnostToolStripMenuItem"
        Me.NaDomácnostToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NaDomácnostToolStripMenuItem.Text = "Na domácnost"
        '
        'PřispěvovateléToolStripMenuItem
        '
        Me.PřispěvovateléToolStripMenuItem.Name = "PřispěvovateléToolStripMenuItem"
        Me.PřispěvovateléToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PřispěvovateléToolStripMenuItem.Text = "Obecní úřady"
        '
        'ZpůsobÚhradyToolStripMenuItem
        '
        Me.ZpůsobÚhradyToolStripMenuItem.Name = "ZpůsobÚhradyToolStripMenuItem"
        Me.ZpůsobÚhradyToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ZpůsobÚhradyToolStripMenuItem.Text = "Způsob úhrady"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(177, 6)
        '
        'HromadnáZměnaToolStripMenuItem
        '
        Me.HromadnáZměnaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PečovatelkyToolStripMenuItem, Me.KlíčovéhoPracovníkaToolStripMenuItem, Me.CenyToolStripMenuItem, Me.ToolStripSeparator25, Me.OdstranitZáznamyOPéčiToolStripMenuItem, Me.OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem, Me.ToolStripSeparator26, Me.ZámkyToolStripMenuItem, Me.ZamkyKlientiToolStripMenuItem, Me.ToolStripZamekZaznamu, Me.ZámekLidskéZdrojeToolStripMenuItem, Me.ZámekAgendyIPPToolStripMenuItem})
        Me.HromadnáZměnaToolStripMenuItem.Name = "HromadnáZměnaToolStripMenuItem"
        Me.HromadnáZměnaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HromadnáZměnaToolStripMenuItem.Text = "Hromadná změna"
        '
        'PečovatelkyToolStripMenuItem
        '
        Me.PečovatelkyToolStripMenuItem.Name = "PečovatelkyToolStripMenuItem"
        Me.PečovatelkyToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.PečovatelkyToolStripMenuItem.Text = "Pečovatelky"
        '
        'KlíčovéhoPracovníkaToolStripMenuItem
        '
        Me.KlíčovéhoPracovníkaToolStripMenuItem.Name = "KlíčovéhoPracovníkaToolStripMenuItem"
        Me.KlíčovéhoPracovníkaToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.KlíčovéhoPracovníkaToolStripMenuItem.Text = "Klíčového pracovníka"
        '
        'CenyToolStripMenuItem
        '
        Me.CenyToolStripMenuItem.Name = "CenyToolStripMenuItem"
        Me.CenyToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.CenyToolStripMenuItem.Text = "Ceny"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(287, 6)
        '
        'OdstranitZáznamyOPéčiToolStripMenuItem
        '
        Me.OdstranitZáznamyOPéčiToolStripMenuItem.Name = "OdstranitZáznamyOPéčiToolStripMenuItem"
        Me.OdstranitZáznamyOPéčiToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.OdstranitZáznamyOPéčiToolStripMenuItem.Text = "Odstranit záznamy o péči"
        '
        'OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem
        '
        Me.OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem.Name = "OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem"
        Me.OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.OdstranitPečovatelkuZDovážkyObědůToolStripMenuItem.Text = "Odstranit pečovatelku z dovážky obědů..."
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(287, 6)
        '
        'ZámkyToolStripMenuItem
        '
        Me.ZámkyToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek16x16
        Me.ZámkyToolStripMenuItem.Name = "ZámkyToolStripMenuItem"
        Me.ZámkyToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ZámkyToolStripMenuItem.Text = "Zámky agendy péče"
        '
        'ZamkyKlientiToolStripMenuItem
        '
        Me.ZamkyKlientiToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek16x16
        Me.ZamkyKlientiToolStripMenuItem.Name = "ZamkyKlientiToolStripMenuItem"
        Me.ZamkyKlientiToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ZamkyKlientiToolStripMenuItem.Text = "Zámek agendy péče klientů"
        '
        'ToolStripZamekZaznamu
        '
        Me.ToolStripZamekZaznamu.Image = Global.PELVALIX.My.Resources.Resources.zamek16x16
        Me.ToolStripZamekZaznamu.Name = "ToolStripZamekZaznamu"
        Me.ToolStripZamekZaznamu.Size = New System.Drawing.Size(290, 22)
        Me.ToolStripZamekZaznamu.Text = "Zámek agendy záznamů"
        '
        'ZámekLidskéZdrojeToolStripMenuItem
        '
        Me.ZámekLidskéZdrojeToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek16x16
        Me.ZámekLidskéZdrojeToolStripMenuItem.Name = "ZámekLidskéZdrojeToolStripMenuItem"
        Me.ZámekLidskéZdrojeToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ZámekLidskéZdrojeToolStripMenuItem.Text = "Zámek agendy lidské zdroje"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(177, 6)
        '
        'OKPoskytovatelToolStripMenuItem
        '
        Me.OKPoskytovatelToolStripMenuItem.Name = "OKPoskytovatelToolStripMenuItem"
        Me.OKPoskytovatelToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OKPoskytovatelToolStripMenuItem.Text = "OK-Poskytovatel"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(177, 6)
        '
        'S3ToolStripMenuItem
        '
        Me.S3ToolStripMenuItem.Name = "S3ToolStripMenuItem"
        Me.S3ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.S3ToolStripMenuItem.Text = "S3"
        '
        'MožnostiToolStripMenuItem
        '
        Me.MožnostiToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.moznosti16x16
        Me.MožnostiToolStripMenuItem.Name = "MožnostiToolStripMenuItem"
        Me.MožnostiToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MožnostiToolStripMenuItem.Text = "Možnosti..."
        '
        'PlánováníToolStripMenuItem
        '
        Me.PlánováníToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DenníPlánToolStripMenuItem})
        Me.PlánováníToolStripMenuItem.Name = "PlánováníToolStripMenuItem"
        Me.PlánováníToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.PlánováníToolStripMenuItem.Text = "Plánování"
        Me.PlánováníToolStripMenuItem.Visible = False
        '
        'DenníPlánToolStripMenuItem
        '
        Me.DenníPlánToolStripMenuItem.Name = "DenníPlánToolStripMenuItem"
        Me.DenníPlánToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.DenníPlánToolStripMenuItem.Text = "Denní plán..."
        '
        'OknoToolStripMenuItem
        '
        Me.OknoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KaskádaToolStripMenuItem, Me.DlaždiceToolStripMenuItem, Me.DlaždiceSvisleToolStripMenuItem, Me.UspořádatIkonyToolStripMenuItem})
        Me.OknoToolStripMenuItem.Name = "OknoToolStripMenuItem"
        Me.OknoToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.OknoToolStripMenuItem.Text = "Okno"
        '
        'KaskádaToolStripMenuItem
        '
        Me.KaskádaToolStripMenuItem.Name = "KaskádaToolStripMenuItem"
        Me.KaskádaToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.KaskádaToolStripMenuItem.Text = "Kaskáda"
        '
        'DlaždiceToolStripMenuItem
        '
        Me.DlaždiceToolStripMenuItem.Name = "DlaždiceToolStripMenuItem"
        Me.DlaždiceToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DlaždiceToolStripMenuItem.Text = "Dlaždice vodorovně"
        '
        'DlaždiceSvisleToolStripMenuItem
        '
        Me.DlaždiceSvisleToolStripMenuItem.Name = "DlaždiceSvisleToolStripMenuItem"
        Me.DlaždiceSvisleToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DlaždiceSvisleToolStripMenuItem.Text = "Dlaždice svisle"
        '
        'UspořádatIkonyToolStripMenuItem
        '
        Me.UspořádatIkonyToolStripMenuItem.Name = "UspořádatIkonyToolStripMenuItem"
        Me.UspořádatIkonyToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.UspořádatIkonyToolStripMenuItem.Text = "Uspořádat ikony"
        '
        'NápovědaToolStripMenuItem
        '
        Me.NápovědaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ObsahToolStripMenuItem, Me.VyhledatToolStripMenuItem, Me.NovinkyToolStripMenuItem, Me.ToolStripSeparator35, Me.DiskusníFórumToolStripMenuItem, Me.ToolStripSeparator28, Me.AktualizačníÚdajeToolStripMenuItem, Me.InternetovéZdrojeToolStripMenuItem, Me.ToolStripSeparator29, Me.SouvisejícíPrávníNormyToolStripMenuItem, Me.ToolStripSeparator30, Me.VzdalenaPomocTW, Me.VzdalenaPomocVNC, Me.OSystémuToolStripMenuItem})
        Me.NápovědaToolStripMenuItem.Name = "NápovědaToolStripMenuItem"
        Me.NápovědaToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.NápovědaToolStripMenuItem.Text = "Nápověda"
        '
        'ObsahToolStripMenuItem
        '
        Me.ObsahToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.help16x16
        Me.ObsahToolStripMenuItem.Name = "ObsahToolStripMenuItem"
        Me.ObsahToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ObsahToolStripMenuItem.Text = "Obsah"
        '
        'VyhledatToolStripMenuItem
        '
        Me.VyhledatToolStripMenuItem.Name = "VyhledatToolStripMenuItem"
        Me.VyhledatToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.VyhledatToolStripMenuItem.Text = "Vyhledat"
        '
        'NovinkyToolStripMenuItem
        '
        Me.NovinkyToolStripMenuItem.Name = "NovinkyToolStripMenuItem"
        Me.NovinkyToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.NovinkyToolStripMenuItem.Text = "Novinky"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(233, 6)
        '
        'DiskusníFórumToolStripMenuItem
        '
        Me.DiskusníFórumToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.forum16x16
        Me.DiskusníFórumToolStripMenuItem.Name = "DiskusníFórumToolStripMenuItem"
        Me.DiskusníFórumToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.DiskusníFórumToolStripMenuItem.Text = "Diskusní fórum"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(233, 6)
        '
        'AktualizačníÚdajeToolStripMenuItem
        '
        Me.AktualizačníÚdajeToolStripMenuItem.Name = "AktualizačníÚdajeToolStripMenuItem"
        Me.AktualizačníÚdajeToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.AktualizačníÚdajeToolStripMenuItem.Text = "Aktualizační údaje ..."
        '
        'InternetovéZdrojeToolStripMenuItem
        '
        Me.InternetovéZdrojeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovéVerzeToolStripMenuItem, Me.StránkyProgramuToolStripMenuItem, Me.StránkyPodporyToolStripMenuItem})
        Me.InternetovéZdrojeToolStripMenuItem.Name = "InternetovéZdrojeToolStripMenuItem"
        Me.InternetovéZdrojeToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.InternetovéZdrojeToolStripMenuItem.Text = "Internetové zdroje"
        '
        'NovéVerzeToolStripMenuItem
        '
        Me.NovéVerzeToolStripMenuItem.Name = "NovéVerzeToolStripMenuItem"
        Me.NovéVerzeToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.NovéVerzeToolStripMenuItem.Text = "Nové verze"
        '
        'StránkyProgramuToolStripMenuItem
        '
        Me.StránkyProgramuToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.stranky_programu16x16
        Me.StránkyProgramuToolStripMenuItem.Name = "StránkyProgramuToolStripMenuItem"
        Me.StránkyProgramuToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.StránkyProgramuToolStripMenuItem.Text = "Stránky programu"
        '
        'StránkyPodporyToolStripMenuItem
        '
        Me.StránkyPodporyToolStripMenuItem.Name = "StránkyPodporyToolStripMenuItem"
        Me.StránkyPodporyToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.StránkyPodporyToolStripMenuItem.Text = "Stránky podpory"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(233, 6)
        '
        'SouvisejícíPrávníNormyToolStripMenuItem
        '
        Me.SouvisejícíPrávníNormyToolStripMenuItem.Name = "SouvisejícíPrávníNormyToolStripMenuItem"
        Me.SouvisejícíPrávníNormyToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SouvisejícíPrávníNormyToolStripMenuItem.Text = "Související právní normy"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(233, 6)
        '
        'VzdalenaPomocTW
        '
        Me.VzdalenaPomocTW.Image = Global.PELVALIX.My.Resources.Resources.podpora16x16
        Me.VzdalenaPomocTW.Name = "VzdalenaPomocTW"
        Me.VzdalenaPomocTW.Size = New System.Drawing.Size(236, 22)
        Me.VzdalenaPomocTW.Text = "Vzdálená pomoc (TeamViewer)"
        '
        'VzdalenaPomocVNC
        '
        Me.VzdalenaPomocVNC.Image = Global.PELVALIX.My.Resources.Resources.podpora16x16v2
        Me.VzdalenaPomocVNC.Name = "VzdalenaPomocVNC"
        Me.VzdalenaPomocVNC.Size = New System.Drawing.Size(236, 22)
        Me.VzdalenaPomocVNC.Text = "Vzdálená pomoc 2 (uVNC)"
        '
        'OSystémuToolStripMenuItem
        '
        Me.OSystémuToolStripMenuItem.Name = "OSystémuToolStripMenuItem"
        Me.OSystémuToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.OSystémuToolStripMenuItem.Text = "O systému..."
        '
        'DebugMenuItem
        '
        Me.DebugMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SmrskniPéčiToolStripMenuItem, Me.SpupdatestatsToolStripMenuItem, Me.PřeindexujToolStripMenuItem, Me.ShrinkDBToolStripMenuItem})
        Me.DebugMenuItem.Name = "DebugMenuItem"
        Me.DebugMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.DebugMenuItem.Text = "Debug"
        Me.DebugMenuItem.Visible = False
        '
        'SmrskniPéčiToolStripMenuItem
        '
        Me.SmrskniPéčiToolStripMenuItem.Name = "SmrskniPéčiToolStripMenuItem"
        Me.SmrskniPéčiToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SmrskniPéčiToolStripMenuItem.Text = "Smrskni péči"
        '
        'SpupdatestatsToolStripMenuItem
        '
        Me.SpupdatestatsToolStripMenuItem.Name = "SpupdatestatsToolStripMenuItem"
        Me.SpupdatestatsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SpupdatestatsToolStripMenuItem.Text = "sp_updatestats"
        '
        'PřeindexujToolStripMenuItem
        '
        Me.PřeindexujToolStripMenuItem.Name = "PřeindexujToolStripMenuItem"
        Me.PřeindexujToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PřeindexujToolStripMenuItem.Text = "Přeindexuj"
        '
        'ShrinkDBToolStripMenuItem
        '
        Me.ShrinkDBToolStripMenuItem.Name = "ShrinkDBToolStripMenuItem"
        Me.ShrinkDBToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShrinkDBToolStripMenuItem.Text = "Shrink DB"
        '
        'dlgBackupOpen
        '
        Me.dlgBackupOpen.Title = "Obnovit ze zálohy"
        '
        'sb
        '
        Me.sb.Location = New System.Drawing.Point(0, 509)
        Me.sb.Name = "sb"
        Me.sb.Size = New System.Drawing.Size(1220, 19)
        Me.sb.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolKlienti, Me.toolPracovnici, Me.ToolStripButtonCizi, Me.toolSmlouvy, Me.toolKontroly, Me.ToolStripButtonTestySobestacnosti, Me.ToolStripButtonStiznosti, Me.toolSetreni, Me.toolKnihaDPS, Me.ToolStripButtonKSS, Me.ToolStripSeparator15, Me.toolPece, Me.toolUhrady, Me.toolPokladna, Me.toolObedy, Me.toolPlachta, Me.toolGrafy, Me.ToolStripSeparator2, Me.toolRefresh, Me.ToolStripSeparator14, Me.toolMoznosti, Me.toolZamek2, Me.toolSpravaUzivatelu, Me.toolHelp, Me.ToolStripSeparator16, Me.toolStrankyProgramu, Me.toolFacebook, Me.toolForum, Me.toolAutoupdate, Me.VzdalenaPomocToolStripSplitButton, Me.ToolStripSeparator48, Me.tscmbSluzby})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1220, 39)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'toolKlienti
        '
        Me.toolKlienti.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolKlienti.Image = Global.PELVALIX.My.Resources.Resources.klienti32x32
        Me.toolKlienti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolKlienti.Name = "toolKlienti"
        Me.toolKlienti.Size = New System.Drawing.Size(36, 36)
        Me.toolKlienti.Text = "Klienti"
        '
        'toolPracovnici
        '
        Me.toolPracovnici.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolPracovnici.Image = Global.PELVALIX.My.Resources.Resources.pracovnik32x32
        Me.toolPracovnici.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolPracovnici.Name = "toolPracovnici"
        Me.toolPracovnici.Size = New System.Drawing.Size(36, 36)
        Me.toolPracovnici.Text = "Pracovníci"
        '
        'ToolStripButtonCizi
        '
        Me.ToolStripButtonCizi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonCizi.Image = Global.PELVALIX.My.Resources.Resources.civilista32x32
        Me.ToolStripButtonCizi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCizi.Name = "ToolStripButtonCizi"
        Me.ToolStripButtonCizi.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButtonCizi.Text = "Cizí strávníci"
        '
        'toolSmlouvy
        '
        Me.toolSmlouvy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolSmlouvy.Image = Global.PELVALIX.My.Resources.Resources.smlouva32x32
        Me.toolSmlouvy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolSmlouvy.Name = "toolSmlouvy"
        Me.toolSmlouvy.Size = New System.Drawing.Size(36, 36)
        Me.toolSmlouvy.Text = "Smlouvy"
        '
        'toolKontroly
        '
        Me.toolKontroly.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolKontroly.Image = Global.PELVALIX.My.Resources.Resources.kontrola32x32
        Me.toolKontroly.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolKontroly.Name = "toolKontroly"
        Me.toolKontroly.Size = New System.Drawing.Size(36, 36)
        Me.toolKontroly.Text = "Záznamy"
        '
        'ToolStripButtonTestySobestacnosti
        '
        Me.ToolStripButtonTestySobestacnosti.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonTestySobestacnosti.Image = Global.PELVALIX.My.Resources.Resources.checklist32x32
        Me.ToolStripButtonTestySobestacnosti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonTestySobestacnosti.Name = "ToolStripButtonTestySobestacnosti"
        Me.ToolStripButtonTestySobestacnosti.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButtonTestySobestacnosti.Text = "Testy soběstačnosti"
        '
        'ToolStripButtonStiznosti
        '
        Me.ToolStripButtonStiznosti.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonStiznosti.Image = Global.PELVALIX.My.Resources.Resources.stiznosti32x32
        Me.ToolStripButtonStiznosti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonStiznosti.Name = "ToolStripButtonStiznosti"
        Me.ToolStripButtonStiznosti.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButtonStiznosti.Text = "Stížnosti"
        '
        'toolSetreni
        '
        Me.toolSetreni.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolSetreni.Image = Global.PELVALIX.My.Resources.Resources.setreni32x32
        Me.toolSetreni.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolSetreni.Name = "toolSetreni"
        Me.toolSetreni.Size = New System.Drawing.Size(36, 36)
        Me.toolSetreni.Text = "Sociální šetření"
        '
        'toolKnihaDPS
        '
        Me.toolKnihaDPS.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolKnihaDPS.Image = Global.PELVALIX.My.Resources.Resources.dps32x32
        Me.toolKnihaDPS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolKnihaDPS.Name = "toolKnihaDPS"
        Me.toolKnihaDPS.Size = New System.Drawing.Size(36, 36)
        Me.toolKnihaDPS.Text = "Kniha DPS"
        '
        'ToolStripButtonKSS
        '
        Me.ToolStripButtonKSS.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonKSS.Image = Global.PELVALIX.My.Resources.Resources.tree32x32
        Me.ToolStripButtonKSS.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonKSS.Name = "ToolStripButtonKSS"
        Me.ToolStripButtonKSS.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButtonKSS.Text = "Karty sociálních služeb"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 39)
        '
        'toolPece
        '
        Me.toolPece.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolPece.Image = Global.PELVALIX.My.Resources.Resources.pece32x32
        Me.toolPece.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolPece.Name = "toolPece"
        Me.toolPece.Size = New System.Drawing.Size(36, 36)
        Me.toolPece.Text = "Péče"
        '
        'toolUhrady
        '
        Me.toolUhrady.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolUhrady.Image = Global.PELVALIX.My.Resources.Resources.prachy32x32
        Me.toolUhrady.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolUhrady.Name = "toolUhrady"
        Me.toolUhrady.Size = New System.Drawing.Size(36, 36)
        Me.toolUhrady.Text = "Úhrady za úkony"
        '
        'toolPokladna
        '
        Me.toolPokladna.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolPokladna.Image = Global.PELVALIX.My.Resources.Resources.pokladna32x32
        Me.toolPokladna.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolPokladna.Name = "toolPokladna"
        Me.toolPokladna.Size = New System.Drawing.Size(36, 36)
        Me.toolPokladna.Text = "Pokladna"
        '
        'toolObedy
        '
        Me.toolObedy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolObedy.Image = Global.PELVALIX.My.Resources.Resources.jidlo32x32
        Me.toolObedy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolObedy.Name = "toolObedy"
        Me.toolObedy.Size = New System.Drawing.Size(36, 36)
        Me.toolObedy.Text = "Obědy"
        '
        'toolPlachta
        '
        Me.toolPlachta.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolPlachta.Image = Global.PELVALIX.My.Resources.Resources.plachta32x32
        Me.toolPlachta.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolPlachta.Name = "toolPlachta"
        Me.toolPlachta.Size = New System.Drawing.Size(36, 36)
        Me.toolPlachta.Text = "Plachta"
        '
        'toolGrafy
        '
        Me.toolGrafy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolGrafy.Image = Global.PELVALIX.My.Resources.Resources.graf32x32
        Me.toolGrafy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolGrafy.Name = "toolGrafy"
        Me.toolGrafy.Size = New System.Drawing.Size(36, 36)
        Me.toolGrafy.Text = "Grafy"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'toolRefresh
        '
        Me.toolRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolRefresh.Image = Global.PELVALIX.My.Resources.Resources.refresh32x32
        Me.toolRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolRefresh.Name = "toolRefresh"
        Me.toolRefresh.Size = New System.Drawing.Size(36, 36)
        Me.toolRefresh.Text = "Načíst informace na pozadí"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 39)
        '
        'toolMoznosti
        '
        Me.toolMoznosti.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolMoznosti.Image = Global.PELVALIX.My.Resources.Resources.moznosti32x32
        Me.toolMoznosti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolMoznosti.Name = "toolMoznosti"
        Me.toolMoznosti.Size = New System.Drawing.Size(36, 36)
        Me.toolMoznosti.Text = "Možnosti programu"
        '
        'toolZamek2
        '
        Me.toolZamek2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolZamek2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZámkyAgendyPéčeToolStripMenuItem, Me.ZámkyAgendyPéčeKlientůToolStripMenuItem, Me.ZámkyAgendyZáznamůToolStripMenuItem, Me.ZámkyAgendyLidskéZdrojeToolStripMenuItem, Me.ZámkyIPPToolStripMenuItem})
        Me.toolZamek2.Image = Global.PELVALIX.My.Resources.Resources.zamek32x32
        Me.toolZamek2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolZamek2.Name = "toolZamek2"
        Me.toolZamek2.Size = New System.Drawing.Size(48, 36)
        Me.toolZamek2.Text = "Zámky péče"
        '
        'ZámkyAgendyPéčeToolStripMenuItem
        '
        Me.ZámkyAgendyPéčeToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek32x32
        Me.ZámkyAgendyPéčeToolStripMenuItem.Name = "ZámkyAgendyPéčeToolStripMenuItem"
        Me.ZámkyAgendyPéčeToolStripMenuItem.Size = New System.Drawing.Size(236, 38)
        Me.ZámkyAgendyPéčeToolStripMenuItem.Text = "Zámky agendy péče"
        '
        'ZámkyAgendyPéčeKlientůToolStripMenuItem
        '
        Me.ZámkyAgendyPéčeKlientůToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek32x32
        Me.ZámkyAgendyPéčeKlientůToolStripMenuItem.Name = "ZámkyAgendyPéčeKlientůToolStripMenuItem"
        Me.ZámkyAgendyPéčeKlientůToolStripMenuItem.Size = New System.Drawing.Size(236, 38)
        Me.ZámkyAgendyPéčeKlientůToolStripMenuItem.Text = "Zámky agendy péče klientů"
        '
        'ZámkyAgendyZáznamůToolStripMenuItem
        '
        Me.ZámkyAgendyZáznamůToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek32x32
        Me.ZámkyAgendyZáznamůToolStripMenuItem.Name = "ZámkyAgendyZáznamůToolStripMenuItem"
        Me.ZámkyAgendyZáznamůToolStripMenuItem.Size = New System.Drawing.Size(236, 38)
        Me.ZámkyAgendyZáznamůToolStripMenuItem.Text = "Zámky agendy záznamů"
        '
        'ZámkyAgendyLidskéZdrojeToolStripMenuItem
        '
        Me.ZámkyAgendyLidskéZdrojeToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek32x32
        Me.ZámkyAgendyLidskéZdrojeToolStripMenuItem.Name = "ZámkyAgendyLidskéZdrojeToolStripMenuItem"
        Me.ZámkyAgendyLidskéZdrojeToolStripMenuItem.Size = New System.Drawing.Size(236, 38)
        Me.ZámkyAgendyLidskéZdrojeToolStripMenuItem.Text = "Zámky agendy lidské zdroje"
        '
        'ZámkyIPPToolStripMenuItem
        '
        Me.ZámkyIPPToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek32x32
        Me.ZámkyIPPToolStripMenuItem.Name = "ZámkyIPPToolStripMenuItem"
        Me.ZámkyIPPToolStripMenuItem.Size = New System.Drawing.Size(236, 38)
        Me.ZámkyIPPToolStripMenuItem.Text = "Zámky IPP"
        '
        'toolSpravaUzivatelu
        '
        Me.toolSpravaUzivatelu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolSpravaUzivatelu.Image = Global.PELVALIX.My.Resources.Resources.spravauzivatelu32x32
        Me.toolSpravaUzivatelu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolSpravaUzivatelu.Name = "toolSpravaUzivatelu"
        Me.toolSpravaUzivatelu.Size = New System.Drawing.Size(36, 36)
        Me.toolSpravaUzivatelu.Text = "Správa uživatelů"
        '
        'toolHelp
        '
        Me.toolHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolHelp.Image = Global.PELVALIX.My.Resources.Resources.help32x32
        Me.toolHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolHelp.Name = "toolHelp"
        Me.toolHelp.Size = New System.Drawing.Size(36, 36)
        Me.toolHelp.Text = "Nápověda k programu"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 39)
        '
        'toolStrankyProgramu
        '
        Me.toolStrankyProgramu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolStrankyProgramu.Image = Global.PELVALIX.My.Resources.Resources.stranky_programu32x32
        Me.toolStrankyProgramu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolStrankyProgramu.Name = "toolStrankyProgramu"
        Me.toolStrankyProgramu.Size = New System.Drawing.Size(36, 36)
        Me.toolStrankyProgramu.Text = "Internetové stránky programu"
        '
        'toolFacebook
        '
        Me.toolFacebook.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolFacebook.Image = Global.PELVALIX.My.Resources.Resources.facebook
        Me.toolFacebook.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolFacebook.Name = "toolFacebook"
        Me.toolFacebook.Size = New System.Drawing.Size(36, 36)
        Me.toolFacebook.Text = "Stránky programu na Facebooku"
        '
        'toolForum
        '
        Me.toolForum.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolForum.Image = Global.PELVALIX.My.Resources.Resources.forum32x32
        Me.toolForum.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolForum.Name = "toolForum"
        Me.toolForum.Size = New System.Drawing.Size(36, 36)
        Me.toolForum.Text = "Blog k aplikaci"
        '
        'toolAutoupdate
        '
        Me.toolAutoupdate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.toolAutoupdate.Image = Global.PELVALIX.My.Resources.Resources.autoupdate32x32
        Me.toolAutoupdate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.toolAutoupdate.Name = "toolAutoupdate"
        Me.toolAutoupdate.Size = New System.Drawing.Size(36, 36)
        Me.toolAutoupdate.Text = "Automatické aktualizace z internetu"
        '
        'VzdalenaPomocToolStripSplitButton
        '
        Me.VzdalenaPomocToolStripSplitButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VzdalenaPomocToolStripSplitButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VzdalenaPomocTWToolStripMenuItem, Me.VzdalenaPomocVNCToolStripMenuItem})
        Me.VzdalenaPomocToolStripSplitButton.Image = Global.PELVALIX.My.Resources.Resources.podpora32x32
        Me.VzdalenaPomocToolStripSplitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.VzdalenaPomocToolStripSplitButton.Name = "VzdalenaPomocToolStripSplitButton"
        Me.VzdalenaPomocToolStripSplitButton.Size = New System.Drawing.Size(48, 36)
        Me.VzdalenaPomocToolStripSplitButton.Text = "ToolStripSplitButton1"
        Me.VzdalenaPomocToolStripSplitButton.ToolTipText = "Vzdálená pomoc"
        '
        'VzdalenaPomocTWToolStripMenuItem
        '
        Me.VzdalenaPomocTWToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.podpora32x32
        Me.VzdalenaPomocTWToolStripMenuItem.Name = "VzdalenaPomocTWToolStripMenuItem"
        Me.VzdalenaPomocTWToolStripMenuItem.Size = New System.Drawing.Size(252, 38)
        Me.VzdalenaPomocTWToolStripMenuItem.Text = "Vzdálená pomoc (TeamViewer)"
        Me.VzdalenaPomocTWToolStripMenuItem.ToolTipText = "Vzdálená pomoc (TeamViewer)"
        '
        'VzdalenaPomocVNCToolStripMenuItem
        '
        Me.VzdalenaPomocVNCToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.podpora32x32v2
        Me.VzdalenaPomocVNCToolStripMenuItem.Name = "VzdalenaPomocVNCToolStripMenuItem"
        Me.VzdalenaPomocVNCToolStripMenuItem.Size = New System.Drawing.Size(252, 38)
        Me.VzdalenaPomocVNCToolStripMenuItem.Text = "Vzdálená pomoc 2 (uVNC)"
        Me.VzdalenaPomocVNCToolStripMenuItem.ToolTipText = "Vzdálená pomoc 2 (uVNC)"
        '
        'ToolStripSeparator48
        '
        Me.ToolStripSeparator48.Name = "ToolStripSeparator48"
        Me.ToolStripSeparator48.Size = New System.Drawing.Size(6, 39)
        '
        'tscmbSluzby
        '
        Me.tscmbSluzby.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tscmbSluzby.Name = "tscmbSluzby"
        Me.tscmbSluzby.Size = New System.Drawing.Size(150, 39)
        Me.tscmbSluzby.Visible = False
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "E:\ps9\chm\ps.chm"
        '
        'altMessaging
        '
        Me.altMessaging.AutoFormDelay = 30000
        Me.altMessaging.AutoHeight = True
        Me.altMessaging.FormMaxCount = 5
        Me.altMessaging.Images = Me.imgMessaging
        Me.altMessaging.ShowPinButton = False
        '
        'imgMessaging
        '
        Me.imgMessaging.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgMessaging.ImageStream = CType(resources.GetObject("imgMessaging.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imgMessaging.Images.SetKeyName(0, "posta")
        Me.imgMessaging.Images.SetKeyName(1, "exclamation1")
        Me.imgMessaging.Images.SetKeyName(2, "exclamation2")
        Me.imgMessaging.Images.SetKeyName(3, "exclamation3")
        Me.imgMessaging.Images.SetKeyName(4, "exclamation4")
        Me.imgMessaging.Images.SetKeyName(5, "exclamation5")
        Me.imgMessaging.Images.SetKeyName(6, "zvonek")
        '
        'ZámekAgendyIPPToolStripMenuItem
        '
        Me.ZámekAgendyIPPToolStripMenuItem.Image = Global.PELVALIX.My.Resources.Resources.zamek16x16
        Me.ZámekAgendyIPPToolStripMenuItem.Name = "ZámekAgendyIPPToolStripMenuItem"
        Me.ZámekAgendyIPPToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ZámekAgendyIPPToolStripMenuItem.Text = "Zámek agendy IPP"
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1220, 528)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.sb)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Icon = Global.PELVALIX.My.Resources.Resources.hlavni_ikona_aplikace
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(326, 166)
        Me.Name = "frmStart"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pečovatelská služba - Eltator edition"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.imgMessaging, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
