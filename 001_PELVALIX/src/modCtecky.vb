''' <summary>
''' Turns badge-reader scans (CTECKADATA) into work records (CTECKAZPRACOVANI) and tests dates
''' against locked periods. ZpracujPar, ZpracujParNecas and ZpracujSirotka share one path. First
''' they skip scans that already have a record. Next they build a record from the scan, look up the
''' client's UKONY row for the act, and run spVygenerujPeciMesici0 for that month. They then link
''' the record to the day's free PECE row, or insert one, mark the scans processed and save. The
''' lock helpers use DateRange to visit each day of an interval and test it with IsLocked or
''' IsLockedKlient against lock lists loaded once per call.
''' </summary>
Module modCtecky
    Sub ZpracujInfoZeCtecek()
        ' Show opens the form modelessly, so this returns at once without waiting for the form to
        ' close.
        frmPeePatch.Show()
    End Sub
    ''' <summary>
    ''' Returns True when the day of Datum falls inside any lock's inclusive DATUMOD..DATUMDO range.
    ''' Datum.Date drops the time, so 5.3 at 14:30 against a lock ending 5.3 is locked. An empty
    ''' list gives False.
    ''' </summary>
    Public Function IsLocked(ByVal Datum As Date, ByVal myLocks As List(Of LOCK)) As Boolean
        Dim vLock As LOCK
        For Each vLock In myLocks
            If Datum.Date >= vLock.DATUMOD And Datum.Date <= vLock.DATUMDO Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Same test as IsLocked, but a lock counts only when its KLIENT equals klient; locks of other
    ''' clients never match. An empty list gives False.
    ''' </summary>
    Public Function IsLockedKlient(ByVal klient As Integer, ByVal Datum As Date, ByVal myLocks As List(Of LOCK_KLIENT)) As Boolean
        Dim vLock As LOCK_KLIENT
        For Each vLock In myLocks
            If Datum.Date >= vLock.DATUMOD And Datum.Date <= vLock.DATUMDO And klient = vLock.KLIENT Then
                Return True
            End If
        Next
        Return False
    End Function
    Public Function DateRange(ByVal Start As Date, ByVal Thru As Date) As IEnumerable(Of Date)
        ' Yields one date per calendar day from Start to Thru inclusive. Each value is Start plus
        ' n days, so Start's time of day is kept. Example: Start 1.3 10:00 and Thru 3.3 give (2
        ' days)+1 = 3 values, each at 10:00. If Thru is the day before Start, the count is 0 and
        ' nothing is yielded. If it is earlier still, the count is negative and Enumerable.Range
        ' throws ArgumentOutOfRangeException.
        Return From n In Enumerable.Range(0, (Thru.Date - Start.Date).Days + 1) Select Start.AddDays(n)
    End Function
    Public Function IsLockedInterval(ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal myContext As DDataContext) As Boolean
        ' Every LOCK row is read into memory once, so the per-day checks below do not query the
        ' database again.
        Dim myLocks As List(Of LOCK) = myContext.LOCKs.ToList
        For Each mydatum In DateRange(DatumOd, DatumDo)
            ' Stops at the first unlocked day. The result is True only when every day is locked,
            ' and also when DateRange yields no days.
            If IsLocked(mydatum, myLocks) = False Then Return False
        Next
        Return True
    End Function
    ''' <summary>
    ''' True only when no day of the interval is locked. This is not the negation of
    ''' IsLockedInterval: a partly locked interval gives False from both.
    ''' </summary>
    Public Function IsUnlockedInterval(ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal myContext As DDataContext) As Boolean
        Dim myLocks As List(Of LOCK) = myContext.LOCKs.ToList
        For Each mydatum In DateRange(DatumOd, DatumDo)
            If IsLocked(mydatum, myLocks) Then Return False
        Next
        Return True
    End Function
    Public Function IsLockedKlientInterval(ByVal klient As Integer, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal myContext As DDataContext) As Boolean
        ' Narrows in the database to this client's locks that overlap the interval. DatumDo is
        ' compared with its time, DatumOd only by its day. The per-day test below then needs every
        ' day covered.
        Dim myLocks As List(Of LOCK_KLIENT) = (From l In myContext.LOCK_KLIENTs
                                               Where l.KLIENT = klient And l.DATUMOD <= DatumDo And l.DATUMDO >= DatumOd.Date).ToList
        For Each mydatum In DateRange(DatumOd, DatumDo)
            If IsLockedKlient(klient, mydatum, myLocks) = False Then
                Return False
            End If
        Next

        Return True
    End Function
    Public Function IsUnlockedKlientInterval(ByVal klient As Integer, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal myContext As DDataContext) As Boolean
        ' Same overlap prefilter as IsLockedKlientInterval. Here any locked day makes the result
        ' False.
        Dim myLocks As List(Of LOCK_KLIENT) = (From l As LOCK_KLIENT In myContext.LOCK_KLIENTs
                                               Where l.KLIENT = klient And l.DATUMOD <= DatumDo And l.DATUMDO >= DatumOd.Date).ToList
        For Each mydatum As Date In DateRange(DatumOd, DatumDo)
            If IsLockedKlient(klient, mydatum, myLocks) Then
                Return False
            End If
        Next

        Return True
    End Function
    ''' <summary>
    ''' Handles a start scan and an end scan as one timed visit. The count is the elapsed time,
    ''' rounded by the given mode.
    ''' </summary>
    Public Sub ZpracujPar(ByVal Zacatek As CTECKADATA, ByVal KONEC As CTECKADATA, ByVal Zaokrouhleni As mod9.ZaokrouhleniEnum, ByVal myCOntext As DDataContext, ByVal myuserSettings As clsKonfiguraceUser)
        ' Looks for a record that already links exactly this start and end. If one exists, only
        ' the processed flags are set, so repeated calls do not create a duplicate.
        Dim mycteckaPraceCeleTahle As CTECKAZPRACOVANI = (From z As CTECKAZPRACOVANI In myCOntext.CTECKAZPRACOVANIs
                                                          Where z.CTECKADATAODCTECKADATA.Equals(Zacatek) And z.CTECKADATA.Equals(KONEC) Select z).FirstOrDefault
        If Not mycteckaPraceCeleTahle Is Nothing Then
            Zacatek.ZPRACOVANO = True
            KONEC.ZPRACOVANO = True
            SaveToDB(myCOntext, True, False)
        Else
            'jinak zpracujeme
            Dim mycteckapraceNova As New CTECKAZPRACOVANI
            With mycteckapraceNova
                .CTECKADATAOD = Zacatek.ID
                .CTECKADATADO = KONEC.ID
                .KLIENT = Zacatek.myKlientID
                If Zacatek.myPracovnikID <> Nothing Then .PRACOVNIK = Zacatek.myPracovnikID
                .UKONUKON = Zacatek.myUkon
                .DATUMOD = Zacatek.BC_TIMESTAMP
                .DATUMDO = KONEC.BC_TIMESTAMP
                ' POCETRAW is the raw elapsed hours. For example, 8:00 to 9:20 gives 1.3333.
                .POCETRAW = CDec((.DATUMDO - .DATUMOD).TotalHours)
                ' POCET is whatever minute count ZapocatychMinut returns for POCETRAW_MINUT and
                ' the mode, divided by 60. ROUNDING keeps the difference: if it returns 90 for the
                ' example above, POCET is 1.5 and ROUNDING is 0.1667.
                .POCET = CDec(ZapocatychMinut(.POCETRAW_MINUT, Zaokrouhleni) / 60)
                .ROUNDING = .POCET - .POCETRAW
            End With

            ' The first day of the start's month, together with the value from Posledniho, is the
            ' date range passed to spVygenerujPeciMesici0.
            Dim mydatum As Date = DateSerial(Year(mycteckapraceNova.DATUMOD), Month(mycteckapraceNova.DATUMOD), 1)
            Dim mydatumDo As Date = Posledniho(mydatum)
            ' Picks the client's UKONY for this act from the decision with the latest DZAHAJENI on
            ' or before the start. If none exists, no PECE row is touched, but the record is still
            ' inserted and the scans are flagged.
            Dim myUkon1 As UKONY = (From u In myCOntext.UKONies Where u.ROZHODNUTIROZHODNUTI.KLIENT = mycteckapraceNova.KLIENT And u.UKON.Equals(mycteckapraceNova.UKON) And u.ROZHODNUTIROZHODNUTI.DZAHAJENI <= mycteckapraceNova.DATUMOD Order By u.ROZHODNUTIROZHODNUTI.DZAHAJENI Descending Select u).FirstOrDefault
            If Not myUkon1 Is Nothing Then
                mycteckapraceNova.UKONYUKONY = myUkon1
                ' Runs before the PECE query below, so any rows the procedure writes for the month
                ' are visible to it. The values vs and ne are formatted by NaAmeriku before being
                ' placed in the command text.
                ExecuteActionCommand(myCOntext, $"spVygenerujPeciMesici0 {SQLDate(mydatum)}, {SQLDate(mydatumDo)}, {myUkon1.ID}, {NaAmeriku(myuserSettings.vs)}, {NaAmeriku(myuserSettings.ne)}", False)

                ' PECE rows for this UKONY on the start's date that no work record links yet.
                Dim myPece1 As List(Of PECE) = (From p In myCOntext.PECEs
                                                Where p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date) And p.CTECKAZPRACOVANIs.Count = 0 Select p).ToList
                Dim myPece As PECE
                ' Exactly one free row is used directly. If there are two or more, nothing is
                ' linked.
                If myPece1.Count = 1 Then
                    'mam hotovo, Myslim, že všechno ok.
                    myPece = myPece1.First
                    If myPece.CTECKAZPRACOVANIs.Count = 0 Then
                        mycteckapraceNova.PECEPECE = myPece
                        ' Leaves PECOVATELKA unchanged when the scan had no worker;
                        ' ZpracujParNecas and ZpracujSirotka clear it instead.
                        If mycteckapraceNova.PRACOVNIK IsNot Nothing Then myPece.PECOVATELKA = mycteckapraceNova.PRACOVNIK
                        myPece.POCET = mycteckapraceNova.POCET
                    End If
                ElseIf myPece1.Count = 0 Then
                    'ok, beru radeji dal, byt budu muset udelat pec sam
                    myPece = myCOntext.PECEs.Where(Function(p) p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date)).FirstOrDefault
                    ' With no free row, a row for the same day, possibly already linked, serves as
                    ' a template. Its UKONY and DATUM, the act's CENA and its CENAOBEDA (or NULL)
                    ' are inserted as a new row with POCET 0.
                    ExecuteActionCommand(myCOntext, $"INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, cenaobeda) VALUES ({myPece.UKONY}, {SQLDate(myPece.DATUM)}, {0}, {NaAmeriku(myPece.UKONYUKONY.CENA):0}, {IIf(myPece.CENAOBEDA Is Nothing, "NULL", NaAmeriku(myPece.CENAOBEDA)):0})", False)
                    'nantoram ho najdu..
                    myPece = myCOntext.PECEs.Where(Function(p) p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date)).OrderByDescending(Function(p) p.ID).First
                    ' The row with the highest ID for that UKONY and day is taken to be the one
                    ' just inserted, and it receives the link, worker and count.
                    mycteckapraceNova.PECEPECE = myPece
                    If mycteckapraceNova.PRACOVNIK IsNot Nothing Then
                        myPece.PECOVATELKA = mycteckapraceNova.PRACOVNIK
                    End If
                    myPece.POCET = mycteckapraceNova.POCET
                End If
            End If
            ' Both scans are flagged whether or not a PECE row was linked.
            Zacatek.ZPRACOVANO = True
            KONEC.ZPRACOVANO = True
            ' The queued insert and the changed flags are written together by SaveToDB.
            myCOntext.CTECKAZPRACOVANIs.InsertOnSubmit(mycteckapraceNova)
            SaveToDB(myCOntext, True, False)
        End If
    End Sub
    ''' <summary>
    ''' Follows the same path as ZpracujPar, but the count comes from the caller, not from the
    ''' timestamps.
    ''' </summary>
    Public Sub ZpracujParNecas(ByVal Zacatek As CTECKADATA, ByVal KONEC As CTECKADATA, ByVal Pocet As Decimal, ByVal myContext As DDataContext, ByVal myuserSettings As clsKonfiguraceUser)
        Dim mycteckaPraceCeleTahle As CTECKAZPRACOVANI = (From z As CTECKAZPRACOVANI In myContext.CTECKAZPRACOVANIs
                                                          Where z.CTECKADATAODCTECKADATA.Equals(Zacatek) And z.CTECKADATA.Equals(KONEC) Select z).FirstOrDefault
        If Not mycteckaPraceCeleTahle Is Nothing Then
            Zacatek.ZPRACOVANO = True
            KONEC.ZPRACOVANO = True
            SaveToDB(myContext, True, False)
        Else
            'jinak zpracujeme
            Dim mycteckapraceNova As New CTECKAZPRACOVANI
            With mycteckapraceNova
                .CTECKADATAOD = Zacatek.ID
                .CTECKADATADO = KONEC.ID
                .KLIENT = Zacatek.myKlientID
                If Zacatek.myPracovnikID <> Nothing Then .PRACOVNIK = Zacatek.myPracovnikID
                .UKONUKON = Zacatek.myUkon
                .DATUMOD = Zacatek.BC_TIMESTAMP
                .DATUMDO = KONEC.BC_TIMESTAMP
                ' POCETRAW and POCET both take Pocet unchanged, so ROUNDING is always 0 here.
                .POCETRAW = Pocet
                .POCET = Pocet
                .ROUNDING = 0
            End With

            Dim mydatum As Date = DateSerial(Year(mycteckapraceNova.DATUMOD), Month(mycteckapraceNova.DATUMOD), 1)
            Dim mydatumDo As Date = Posledniho(mydatum)
            Dim myUkon1 As UKONY = (From u In myContext.UKONies Where u.ROZHODNUTIROZHODNUTI.KLIENT = mycteckapraceNova.KLIENT And u.UKON.Equals(mycteckapraceNova.UKON) And u.ROZHODNUTIROZHODNUTI.DZAHAJENI <= mycteckapraceNova.DATUMOD Order By u.ROZHODNUTIROZHODNUTI.DZAHAJENI Descending Select u).FirstOrDefault
            If Not myUkon1 Is Nothing Then
                mycteckapraceNova.UKONYUKONY = myUkon1

                ExecuteActionCommand(myContext, $"spVygenerujPeciMesici0 {SQLDate(mydatum)}, {SQLDate(mydatumDo)}, {myUkon1.ID}, {NaAmeriku(myuserSettings.vs)}, {NaAmeriku(myuserSettings.ne)}", False)

                Dim myPece1 As List(Of PECE) = (From p In myContext.PECEs
                                                Where p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date) And p.CTECKAZPRACOVANIs.Count = 0 Select p).ToList
                Dim myPece As PECE
                If myPece1.Count = 1 Then
                    'mam hotovo, Myslim, že všechno ok.
                    myPece = myPece1.First
                    If myPece.CTECKAZPRACOVANIs.Count = 0 Then
                        mycteckapraceNova.PECEPECE = myPece
                        ' Unlike ZpracujPar, a scan without a worker clears PECOVATELKA on the
                        ' linked row.
                        If mycteckapraceNova.PRACOVNIK IsNot Nothing Then
                            myPece.PECOVATELKA = mycteckapraceNova.PRACOVNIK
                        Else
                            myPece.PECOVATELKA = Nothing
                        End If
                        myPece.POCET = mycteckapraceNova.POCET
                    End If
                ElseIf myPece1.Count = 0 Then
                    'ok, beru radeji dal, byt budu muset udelat pec sam
                    myPece = myContext.PECEs.Where(Function(p) p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date)).FirstOrDefault
                    ' Same template insert with POCET 0 as in ZpracujPar, followed by taking the
                    ' highest ID as the new row.
                    ExecuteActionCommand(myContext, $"INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, cenaobeda) VALUES ({myPece.UKONY}, {SQLDate(myPece.DATUM)}, {0}, {NaAmeriku(myPece.UKONYUKONY.CENA):0}, {IIf(myPece.CENAOBEDA Is Nothing, "NULL", NaAmeriku(myPece.CENAOBEDA)):0})", False)
                    'nantoram ho najdu..
                    myPece = myContext.PECEs.Where(Function(p) p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date)).OrderByDescending(Function(p) p.ID).First
                    mycteckapraceNova.PECEPECE = myPece
                    If mycteckapraceNova.PRACOVNIK IsNot Nothing Then
                        myPece.PECOVATELKA = mycteckapraceNova.PRACOVNIK
                    Else
                        myPece.PECOVATELKA = Nothing
                    End If
                    myPece.POCET = mycteckapraceNova.POCET
                End If
            End If
            ' Both scans are marked processed even when no UKONY or PECE was matched.
            Zacatek.ZPRACOVANO = True
            KONEC.ZPRACOVANO = True
            myContext.CTECKAZPRACOVANIs.InsertOnSubmit(mycteckapraceNova)
            SaveToDB(myContext, True, False)
        End If
    End Sub

    ''' <summary>
    ''' Handles a start scan that has no end scan. The record points at the same scan for both ends,
    ''' and the count is given by the caller.
    ''' </summary>
    Public Sub ZpracujSirotka(ByVal Zacatek As CTECKADATA, ByVal myPocet As Decimal, ByVal mycontext As DDataContext, ByVal myuserSettings As clsKonfiguraceUser, Optional ByVal SmimPrepsatPocet As Boolean = False)
        ' Matches an existing record by its start scan only, since no end scan exists.
        Dim mycteckapracesirotka As CTECKAZPRACOVANI = (From z As CTECKAZPRACOVANI In mycontext.CTECKAZPRACOVANIs Where z.CTECKADATAODCTECKADATA.Equals(Zacatek) Select z).FirstOrDefault
        If Not mycteckapracesirotka Is Nothing Then
            Zacatek.ZPRACOVANO = True
            SaveToDB(mycontext, True, False)
        Else
            'jinak zpracujeme
            Dim mycteckapraceNova As New CTECKAZPRACOVANI
            With mycteckapraceNova
                .CTECKADATAOD = Zacatek.ID
                .CTECKADATADO = Zacatek.ID
                .KLIENT = Zacatek.myKlientID
                If Zacatek.myPracovnikID <> Nothing Then .PRACOVNIK = Zacatek.myPracovnikID
                .UKONUKON = Zacatek.myUkon
                .DATUMOD = Zacatek.BC_TIMESTAMP
                Try
                    ' For an hourly act, the end is the start plus myPocet hours; for example, 1.5
                    ' adds 5400 seconds. Otherwise the end equals the start.
                    If Zacatek.myUkon.Hodinovy = True Then
                        .DATUMDO = DateAdd(DateInterval.Second, myPocet * 60 * 60, Zacatek.BC_TIMESTAMP)
                    Else
                        .DATUMDO = Zacatek.BC_TIMESTAMP
                    End If
                Catch ex As Exception
                    ' Any exception while reading the act or adding time leaves the end equal to
                    ' the start rather than stopping the processing.
                    .DATUMDO = Zacatek.BC_TIMESTAMP
                End Try
                ' POCETRAW and ROUNDING are not set for a single scan.
                .POCET = myPocet
            End With
            'konec nastaveni ctecky prace

            Dim mydatum As Date = DateSerial(Year(mycteckapraceNova.DATUMOD), Month(mycteckapraceNova.DATUMOD), 1)
            Dim mydatumDo As Date = Posledniho(mydatum)
            Dim myUkon1 As UKONY = (From u In mycontext.UKONies Where u.ROZHODNUTIROZHODNUTI.KLIENT = mycteckapraceNova.KLIENT And u.UKON.Equals(mycteckapraceNova.UKON) And u.ROZHODNUTIROZHODNUTI.DZAHAJENI <= mycteckapraceNova.DATUMOD Order By u.ROZHODNUTIROZHODNUTI.DZAHAJENI Descending Select u).FirstOrDefault
            If Not myUkon1 Is Nothing Then
                mycteckapraceNova.UKONYUKONY = myUkon1
                ' When the caller allows it and the act has a default count, POCET becomes
                ' VYCHOZIPOCET. DATUMDO was already computed from myPocet and is not recomputed.
                If myUkon1.VYCHOZIPOCET IsNot Nothing And SmimPrepsatPocet = True Then mycteckapraceNova.POCET = myUkon1.VYCHOZIPOCET
                ExecuteActionCommand(mycontext, $"spVygenerujPeciMesici0 {SQLDate(mydatum)}, {SQLDate(mydatumDo)}, {myUkon1.ID}, {NaAmeriku(myuserSettings.vs)}, {NaAmeriku(myuserSettings.ne)}", False)

                Dim myPece1 As List(Of PECE) = (From p In mycontext.PECEs
                                                Where p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date) And p.CTECKAZPRACOVANIs.Count = 0 Select p).ToList
                Dim myPece As PECE
                ' Same single-free-row rule as ZpracujPar; if there are two or more free rows,
                ' nothing is linked.
                If myPece1.Count = 1 Then
                    'mam hotovo, Myslim, že všechno ok.
                    myPece = myPece1.First
                    If myPece.CTECKAZPRACOVANIs.Count = 0 Then
                        mycteckapraceNova.PECEPECE = myPece
                        If mycteckapraceNova.PRACOVNIK IsNot Nothing Then
                            myPece.PECOVATELKA = mycteckapraceNova.PRACOVNIK
                        Else
                            myPece.PECOVATELKA = Nothing
                        End If
                        myPece.POCET = mycteckapraceNova.POCET
                    End If
                ElseIf myPece1.Count = 0 Then
                    'ok, beru radeji dal, byt budu muset udelat pec sam
                    myPece = mycontext.PECEs.Where(Function(p) p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date)).FirstOrDefault
                    ' Same template insert with POCET 0 when no free row exists for the day.
                    ExecuteActionCommand(mycontext, $"INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, cenaobeda) VALUES ({myPece.UKONY}, {SQLDate(myPece.DATUM)}, {0}, {NaAmeriku(myPece.UKONYUKONY.CENA):0}, {IIf(myPece.CENAOBEDA Is Nothing, "NULL", NaAmeriku(myPece.CENAOBEDA)):0})", False)
                    'nantoram ho najdu..
                    myPece = mycontext.PECEs.Where(Function(p) p.UKONYUKONY.Equals(myUkon1) And p.DATUM.Equals(mycteckapraceNova.DATUMOD.Date)).OrderByDescending(Function(p) p.ID).First
                    mycteckapraceNova.PECEPECE = myPece
                    If mycteckapraceNova.PRACOVNIK IsNot Nothing Then
                        myPece.PECOVATELKA = mycteckapraceNova.PRACOVNIK
                    Else
                        myPece.PECOVATELKA = Nothing
                    End If
                    myPece.POCET = mycteckapraceNova.POCET
                End If
            End If
            ' Only the start scan exists, so it is the only one flagged before the record is
            ' saved.
            Zacatek.ZPRACOVANO = True
            mycontext.CTECKAZPRACOVANIs.InsertOnSubmit(mycteckapraceNova)
            SaveToDB(mycontext, True, False)
        End If
    End Sub
End Module
