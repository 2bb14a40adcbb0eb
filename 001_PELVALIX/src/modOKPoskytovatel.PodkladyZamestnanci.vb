' Prints the yearly input data for the MPSV employee statement and checks employee personal
' numbers before it. Each year has its own print routine. The 2018 routine hands the report a
' stored-procedure name. From 2019 on, the routines open a separate data context and load the
' database configuration. They then pass its MPSVZamestnanciPomery setting to a year's stored
' procedure and give the materialized rows to the report. The check routines show a message when
' the control query finds nothing and the control report otherwise.
Partial Module modOKPoskytovatel
    ' ZAMĚSTNANCI

    ''' <summary>
    ''' tiskne vstupní podklady pro výkaz MPSV o zaměstnancích za rok 2018
    ''' </summary>
    Public Sub PrintPodkladyZamestnanciMPSV2018()
        ' The report gets the procedure name rather than rows, and its date range is built from
        ' fixed calendar dates.
        ZobrazReport(New rptMPSV_Zamestnanci2013(New Date(2018, 1, 1), New Date(2018, 12, 31)), "spMPSV2018_Zamestnanci")
    End Sub

    Public Sub ZkontrolujZamestnanceMPSV2019(DB As DDataContext)
        ' The control query runs through Count below; zero rows leads to the success message, any
        ' rows are listed by the control report.
        Dim kontr = DB.SpMPSV2013_KontrolaZamestnanci
        If kontr.Count = 0 Then
            modul.InformacniHlaseni("Osobní čísla zaměstnanců jsou v programu přidělena správně.")
        Else
            ZobrazReport(New rptMPSV2013_zamestnanci_kontrola, "spMPSV2013_KontrolaZamestnanci")
        End If
    End Sub

    Public Sub PrintPodkladyZamestnanciMPSV2019()
        Dim rok = 2019
        Dim RokOd = DateSerial(rok, 1, 1)
        ' The upper bound comes from PosledniSekunda for month 12 of the year, while the lower
        ' bound is 1 January.
        Dim RokDo = PosledniSekunda(12, rok)

        Dim DB = GetAnotherContext()

        Dim f = LoadDBConfig(DB)

        Dim podklady As New rptMPSV_Zamestnanci2013(RokOd, RokDo)
        ' ToArray runs the procedure once and hands the report a finished array instead of a
        ' deferred query.
        Dim data = DB.SpMPSV2019_Zamestnanci(f.MPSVZamestnanciPomery).ToArray()

        ZobrazReport(podklady, data)
    End Sub

    Public Sub ZkontrolujZamestnanceMPSV2020(DB As DDataContext)
        Dim kontr = DB.SpMPSV2013_KontrolaZamestnanci
        If kontr.Count = 0 Then
            modul.InformacniHlaseni("Osobní čísla zaměstnanců jsou v programu přidělena správně.")
        Else
            ZobrazReport(New rptMPSV2013_zamestnanci_kontrola, "spMPSV2013_KontrolaZamestnanci")
        End If
    End Sub

    Public Sub PrintPodkladyZamestnanciMPSV2020()
        Dim rok = 2020
        Dim RokOd = DateSerial(rok, 1, 1)
        Dim RokDo = PosledniSekunda(12, rok)

        Dim DB = GetAnotherContext()

        Dim f = LoadDBConfig(DB)

        Dim podklady As New rptMPSV_Zamestnanci2020(RokOd, RokDo)
        Dim data = DB.SpMPSV2020_Zamestnanci(f.MPSVZamestnanciPomery).ToArray()

        ZobrazReport(podklady, data)
    End Sub

    ''' <summary>
    ''' The year feeds both the date range and the procedure, reusing the 2020 layout; rok = 2021
    ''' gives 1 January 2021 up to PosledniSekunda(12, 2021).
    ''' </summary>
    Public Sub PrintPodkladyZamestnanciMPSV20XX(rok As Integer)
        Dim RokOd = DateSerial(rok, 1, 1)
        Dim RokDo = PosledniSekunda(12, rok)

        Dim DB = GetAnotherContext()

        Dim f = LoadDBConfig(DB)

        Dim podklady As New rptMPSV_Zamestnanci2020(RokOd, RokDo)
        Dim data = DB.SpMPSV20XX_Zamestnanci(rok, f.MPSVZamestnanciPomery).ToArray()

        ZobrazReport(podklady, data)
    End Sub

    ''' <summary>
    ''' The explicit values are codebook codes, so an integer code casts straight to its member.
    ''' </summary>
    Public Enum DruhSocialniSluzbyEnum
        ' seřazeno podle číselníku
        odborné_sociální_poradenství = 1
        osobní_asistence = 3
        pečovatelská_služba = 4
        tísňová_péče = 5
        průvodcovské_a_předčitatelské_služby = 6
        podpora_samostatného_bydlení = 7
        odlehčovací_služby = 8
        centra_denních_služeb = 9
        denní_stacionáře = 10
        týdenní_stacionáře = 11
        domovy_pro_osoby_se_zdravotním_postižením = 12
        domovy_pro_seniory = 13
        domovy_se_zvláštním_režimem = 14
        chráněné_bydlení = 15
        sociální_služby_poskytované_ve_zdravotnických_zařízeních_ústavní_péče = 16
        raná_péče = 17
        telefonická_krizová_pomoc = 18
        tlumočnické_služby = 19
        azylové_domy = 20
        domy_na_půl_cesty = 21
        kontaktní_centra = 22
        krizová_pomoc = 23
        nízkoprahová_denní_centra = 24
        nízkoprahová_zařízení_pro_děti_a_mládež = 25
        noclehárny = 26
        služby_následné_péče = 27
        sociálně_aktivizační_služby_pro_rodiny_s_dětmi = 28
        sociálně_aktivizační_služby_pro_seniory_a_osoby_se_zdravotním_postižením = 29
        sociálně_terapeutické_dílny = 30
        terapeutické_komunity = 31
        terénní_programy = 32
        sociální_rehabilitace = 33
        intervenční_centra = 34
    End Enum

End Module

#Region " VÝJIMKY "

''' <summary>
''' Only passes the message to the base Exception.
''' </summary>
Public Class StatistikaMPSVException
    Inherits Exception

    Sub New(message As String)
        MyBase.New(message)
    End Sub
End Class

#End Region
