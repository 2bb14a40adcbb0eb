Partial Module modul

    Private debugStopky As Stopwatch

    ''' <summary>
    ''' Spustí měření času pro ladicí výpisy DebugTimer.
    ''' </summary>
    Public Sub TimerInit()
        debugStopky = Stopwatch.StartNew()
    End Sub

    ''' <summary>
    ''' Vypíše do ladicího výstupu čas od TimerInit (nebo od předchozího DebugTimer) s popisem a
    ''' měří znovu od nuly.
    ''' </summary>
    Public Sub DebugTimer(popis As String)
        If debugStopky Is Nothing Then debugStopky = Stopwatch.StartNew()
        Debug.WriteLine(String.Format("{0}: {1} ms", popis, debugStopky.ElapsedMilliseconds))
        debugStopky.Restart()
    End Sub

    ''' <summary>
    ''' Vyplní na složence A (sekce Detail sestavy) účel platby a zprávu pro příjemce z nastavení
    ''' programu (SlozenkaUcelPlatby, SlozenkaZpravaProPrijemce). V textech se nahradí mm, yyyy a yy
    ''' měsícem a rokem vyúčtování; zpráva pro příjemce se tiskne jen při zobrazitZpravu.
    ''' </summary>
    Public Sub NastavSlozenkuA_DD(rpt As GrapeCity.ActiveReports.SectionReport, myConfig As clsKonfigurace, myUserSettings As clsKonfiguraceUser,
                                  mesic As Integer, rok As Integer, zobrazitZpravu As Boolean)
        Dim ucel As String = DoplnObdobiSlozenky(myConfig.SlozenkaUcelPlatby, mesic, rok)
        Dim zprava As String = If(zobrazitZpravu, DoplnObdobiSlozenky(myConfig.SlozenkaZpravaProPrijemce, mesic, rok), "")
        Try
            CType(rpt.Sections("Detail").Controls("txtUcel"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ucel
            CType(rpt.Sections("Detail").Controls("txtZpravaProPrijemce"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = zprava
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' yyyy se nahrazuje před yy, jinak by z něj zbyly dva krátké roky. Nothing dává "".
    ''' </summary>
    Public Function DoplnObdobiSlozenky(text As String, mesic As Integer, rok As Integer) As String
        If String.IsNullOrEmpty(text) Then Return ""
        text = Replace(text, "yyyy", Format(rok, "0000"))
        text = Replace(text, "yy", Format(rok Mod 100, "00"))
        text = Replace(text, "mm", Format(mesic, "00"))
        Return text
    End Function

End Module
