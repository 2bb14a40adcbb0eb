''' <summary>
''' Turns GPS positions or postal addresses into map links and opens them with Process.Start, for
''' the providers (Mapy.cz, OpenStreetMap, Google Maps) whose flags are set in the configuration the
''' constructor loads. Addresses are first resolved to coordinates through the clsAdresyValidace
''' singleton. When that lookup fails, Google links use a text address instead, while the Mapy.cz
''' and OpenStreetMap address routes stop with an error. Mapy.cz routes need every point packed by
''' CoordsToString and SerializeNumber into the rc parameter. Trasa holds a distance and a duration
''' with rounded-up getters, and the other classes are WinForms boxes that filter or reshape typed
''' input.
''' </summary>
Public Class clsMapa

    ''' <summary>
    ''' Loaded once, in the constructor. The three MapyPodklady flags are read on every public call,
    ''' so one call can open one, two or three links.
    ''' </summary>
    Private konfigurace As clsKonfigurace = Nothing
    ''' <summary>
    ''' Filled lazily, and only by the string overload of ZobrazAdresu; the private helpers fetch
    ''' the singleton themselves.
    ''' </summary>
    Private validace As clsAdresyValidace
    ''' <summary>
    ''' Holds 64 characters, and SerializeNumber indexes it with 6-bit values 0–63, so the order of
    ''' the characters decides the encoded output.
    ''' </summary>
    Private alphabet As String = "0ABCD2EFGH4IJKLMN6OPQRST8UVWXYZ-1abcd3efgh5ijklmn7opqrst9uvwxyz."

    Public Sub New()
        konfigurace = LoadDBConfig(GetContext(False))
    End Sub

    ''' <summary>
    ''' A Nothing position opens nothing and shows no message.
    ''' </summary>
    Public Sub ZobrazAdresu(gps As GPS)
        If gps IsNot Nothing Then
            If konfigurace.MapyPodkladyMapyCz Then
                ZobrazAdresuMapyCz(gps)
            End If
            If konfigurace.MapyPodkladyOpenStreet Then
                ZobrazAdresuOpenStreet(gps)
            End If
            If konfigurace.MapyPodkladyGoogleMaps Then
                ZobrazAdresuGoogleMaps(gps)
            End If
        End If
    End Sub

    Public Sub ZobrazAdresu(ulice As String, mesto As String, psc As String)
        ' All three parts must be non-blank; otherwise the call does nothing.
        If Not (String.IsNullOrWhiteSpace(ulice) Or String.IsNullOrWhiteSpace(mesto) Or String.IsNullOrWhiteSpace(psc)) Then
            If validace Is Nothing Then
                validace = clsAdresyValidace.GetSingleton()
            End If
            Dim p As Integer = 0
            ' A postal code that is not a number leaves p at 0, and 0 is what FindGPS receives.
            Integer.TryParse(psc, p)
            Dim gps = validace.FindGPS(mesto, ulice, p)
            ' With no coordinates found, only a Google text search opens, whatever the provider
            ' flags say.
            If gps Is Nothing Then
                ZobrazAdresuGoogle(New clsAdresa(ulice, mesto, psc))
            Else
                If konfigurace.MapyPodkladyMapyCz Then
                    ZobrazAdresuMapyCz(gps)
                End If
                If konfigurace.MapyPodkladyOpenStreet Then
                    ZobrazAdresuOpenStreet(gps)
                End If
                If konfigurace.MapyPodkladyGoogleMaps Then
                    ZobrazAdresuGoogleMaps(gps)
                End If
            End If
        End If
    End Sub

    Public Sub ZobrazJizdu(odkud As GPS, kam As GPS, autem As Boolean)
        ' Both ends are checked before any provider runs, so one missing end opens nothing.
        If odkud Is Nothing Then
            ChyboveHlaseni("Neznám GPS pozici začátku trasy.")
            Exit Sub
        End If
        If kam Is Nothing Then
            ChyboveHlaseni("Neznám GPS pozici cíle trasy.")
            Exit Sub
        End If
        If konfigurace.MapyPodkladyMapyCz Then
            ZobrazJizduMapyCz(odkud, kam, autem)
        End If
        If konfigurace.MapyPodkladyOpenStreet Then
            ZobrazJizduOpenStreet(odkud, kam, autem)
        End If
        If konfigurace.MapyPodkladyGoogleMaps Then
            ZobrazJizduGoogle(odkud, kam, autem)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the GPS overload, this one has no Nothing check; each provider helper resolves the
    ''' addresses itself and handles a failed lookup in its own way.
    ''' </summary>
    Public Sub ZobrazJizdu(odkud As clsAdresa, kam As clsAdresa, autem As Boolean)
        If konfigurace.MapyPodkladyMapyCz Then
            ZobrazJizduMapyCz(odkud, kam, autem)
        End If
        If konfigurace.MapyPodkladyOpenStreet Then
            ZobrazJizduOpenStreet(odkud, kam, autem)
        End If
        If konfigurace.MapyPodkladyGoogleMaps Then
            ZobrazJizduGoogle(odkud, kam, autem)
        End If
    End Sub

    ''' <summary>
    ''' Every helper gets the same list object, and ZobrazTrasuGoogle removes the first and last
    ''' items from it, so it must run after the Mapy.cz calls, which need the full list.
    ''' </summary>
    Public Sub ZobrazTrasu(adresy As List(Of clsAdresa), autem As Boolean)
        If konfigurace.MapyPodkladyMapyCz Then
            ZobrazTrasuMapyCz(adresy, autem)
        End If
        If konfigurace.MapyPodkladyOpenStreet Then
            ZobrazTrasuMapyCz(adresy, autem)
        End If
        If konfigurace.MapyPodkladyGoogleMaps Then
            ZobrazTrasuGoogle(adresy, autem)
        End If
    End Sub

    ''' <summary>
    ''' The same list object is shared here too; the Google helper strips its ends, so it stays
    ''' last.
    ''' </summary>
    Public Sub ZobrazTrasu(gpsPozice As List(Of GPS), autem As Boolean)
        If konfigurace.MapyPodkladyMapyCz Then
            ZobrazTrasuMapyCz(gpsPozice, autem)
        End If
        If konfigurace.MapyPodkladyOpenStreet Then
            ZobrazTrasuMapyCz(gpsPozice, autem)
        End If
        If konfigurace.MapyPodkladyGoogleMaps Then
            ZobrazTrasuGoogle(gpsPozice, autem)
        End If
    End Sub

    Private Sub ZobrazAdresuGoogle(ByVal adresa As clsAdresa)
        Dim vstup = AdresaUrlFormat(adresa)
        Process.Start(String.Format("http://maps.google.com/?q={0}", vstup))
    End Sub

    Private Sub ZobrazAdresuGoogleMaps(gps As GPS)
        ' en-GB formatting makes the decimal separator a period. LAT 50.5 becomes "50.5", not the
        ' "50,5" a Czech culture would give, which would clash with the comma between latitude and
        ' longitude.
        Dim enUs As Globalization.CultureInfo = New Globalization.CultureInfo("en-GB")
        Process.Start(String.Format(enUs, "https://www.google.com/maps/search/?api=1&query={0},{1}", gps.LAT, gps.LNG))
    End Sub

    Private Sub ZobrazJizduGoogle(ByVal odkud As GPS, ByVal kam As GPS, autem As Boolean)
        Dim enUs As Globalization.CultureInfo = New Globalization.CultureInfo("en-GB")
        ' Each end is written latitude,longitude; travelmode is driving or walking, taken from
        ' TravelMode.
        Dim jizda As String = String.Format(enUs, "https://www.google.com/maps/dir/?api=1&origin={0},{1}&destination={2},{3}&travelmode={4}", odkud.LAT, odkud.LNG, kam.LAT, kam.LNG, TravelMode(autem))
        Process.Start(jizda)
    End Sub

    Private Sub ZobrazJizduGoogle(ByVal odkud As clsAdresa, ByVal kam As clsAdresa, autem As Boolean)
        Dim validace = clsAdresyValidace.GetSingleton()
        ' Each end is resolved separately, so one URL may mix a GetGoogleCoord value with an
        ' encoded text address.
        Dim gpsOdkud = validace.FindGPS(odkud.mesto, odkud.UlicePlusCisla, odkud.psc)
        Dim gpsKam = validace.FindGPS(kam.mesto, kam.UlicePlusCisla, kam.psc)
        Dim urlOdkud As String
        If gpsOdkud Is Nothing Then
            urlOdkud = AdresaUrlFormat(odkud)
        Else
            urlOdkud = gpsOdkud.GetGoogleCoord
        End If
        Dim urlKam As String
        If gpsKam Is Nothing Then
            urlKam = AdresaUrlFormat(kam)
        Else
            urlKam = gpsKam.GetGoogleCoord
        End If
        Dim jizda As String = String.Format("https://www.google.com/maps/dir/?api=1&origin={0}&destination={1}&travelmode={2}", urlOdkud, urlKam, TravelMode(autem))
        Process.Start(jizda)
    End Sub

    Private Sub ZobrazTrasuGoogle(adresy As List(Of clsAdresa), autem As Boolean)
        ' Fewer than two addresses cannot give both an origin and a destination.
        If adresy.Count < 2 Then
            MsgBox("Trasa s těmito parametry má málo cílových bodů.")
            Exit Sub
        End If
        ' Above 25 the method only warns; the URL is still built and opened.
        If adresy.Count > 25 Then
            InformacniHlaseni("Trasa má mnoho cílových bodů. Maximální počet je 25. Při větším počtu nebude pravděpodobně trasa zobrazena.")
        End If
        Dim odkud = adresy.First
        Dim kam = adresy.Last
        Dim validace = clsAdresyValidace.GetSingleton()
        Dim gpsOdkud = validace.FindGPS(odkud.mesto, odkud.UlicePlusCisla, odkud.psc)
        Dim gpsKam = validace.FindGPS(kam.mesto, kam.UlicePlusCisla, kam.psc)
        Dim urlOdkud As String
        If gpsOdkud Is Nothing Then
            urlOdkud = AdresaUrlFormat(odkud)
        Else
            urlOdkud = gpsOdkud.GetGoogleCoord
        End If
        Dim urlKam As String
        If gpsKam Is Nothing Then
            urlKam = AdresaUrlFormat(kam)
        Else
            urlKam = gpsKam.GetGoogleCoord
        End If
        Dim waypoints = New List(Of String)
        ' These removals change the caller's list, which afterwards holds only the intermediate
        ' stops. For example, A,B,C,D gives origin A, destination D and waypoints B|C; with
        ' exactly two addresses the list ends up empty and the URL without waypoints is used.
        adresy.RemoveAt(0)
        adresy.RemoveAt(adresy.Count - 1)
        If adresy.Count > 0 Then
            For Each adr As clsAdresa In adresy
                Dim gps = validace.FindGPS(adr.mesto, adr.UlicePlusCisla, adr.psc)
                If gps Is Nothing Then
                    waypoints.Add(AdresaUrlFormat(adr))
                Else
                    waypoints.Add(gps.GetGoogleCoord)
                End If
            Next
        End If
        Dim cilovebody = Join(waypoints.ToArray, "|")
        Dim jizda As String
        If waypoints.Count = 0 Then
            jizda = String.Format("https://www.google.com/maps/dir/?api=1&origin={0}&destination={1}&travelmode={2}", urlOdkud, urlKam, TravelMode(autem))
        Else
            jizda = String.Format("https://www.google.com/maps/dir/?api=1&origin={0}&destination={1}&waypoints={2}&travelmode={3}", urlOdkud, urlKam, cilovebody, TravelMode(autem))
        End If
        Process.Start(jizda)
    End Sub

    Private Sub ZobrazTrasuGoogle(gpsPozice As List(Of GPS), autem As Boolean)
        ' Unlike the address overload, there is no upper limit warning here.
        If gpsPozice.Count < 2 Then
            InformacniHlaseni("Trasa s těmito parametry má málo cílových bodů.")
            Exit Sub
        End If
        Dim odkud = gpsPozice.First
        Dim kam = gpsPozice.Last
        Dim urlOdkud As String = odkud.GetGoogleCoord
        Dim urlKam As String = kam.GetGoogleCoord
        Dim waypoints = New List(Of String)
        ' As in the address overload, the caller's list loses its first and last positions.
        gpsPozice.RemoveAt(0)
        gpsPozice.RemoveAt(gpsPozice.Count - 1)
        For Each adr As GPS In gpsPozice
            waypoints.Add(adr.GetGoogleCoord)
        Next
        Dim cilovebody = Join(waypoints.ToArray, "|")
        Dim jizda As String
        If waypoints.Count = 0 Then
            jizda = String.Format("https://www.google.com/maps/dir/?api=1&origin={0}&destination={1}&travelmode={2}", urlOdkud, urlKam, TravelMode(autem))
        Else
            jizda = String.Format("https://www.google.com/maps/dir/?api=1&origin={0}&destination={1}&waypoints={2}&travelmode={3}", urlOdkud, urlKam, cilovebody, TravelMode(autem))
        End If
        Process.Start(jizda)
    End Sub

    Private Function DirFlg(autem As Boolean) As String
        Return If(autem,
            "d",
            "w"
        )
    End Function

    ''' <summary>
    ''' Values for the travelmode parameter of the Google directions URL.
    ''' </summary>
    Private Function TravelMode(autem As Boolean) As String
        Return If(autem,
            "driving",
            "walking"
        )
    End Function

    Private Sub ZobrazAdresuMapyCz(gps As GPS)
        Dim enUs As Globalization.CultureInfo = New Globalization.CultureInfo("en-GB")
        ' Mapy.cz takes longitude first, then latitude, joined by an encoded comma (%2C).
        Process.Start(String.Format(enUs, "https://mapy.cz/zakladni?source=coor&id={0}%2C{1}", gps.LNG, gps.LAT))
    End Sub

    Private Sub ZobrazJizduMapyCz(odkud As GPS, kam As GPS, autem As Boolean)
        Dim coorString = CoordsToString({odkud, kam})
        ' Two points need two rs=coor and two ri= entries, the same one-per-point count that
        ' MapyCzURLBuilder writes; the mrp value is fixed.
        Dim jizda As String = String.Format("https://mapy.cz/?planovani-trasy&rc={0}&rs=coor&rs=coor&ri=&ri=&mrp={1}", coorString, "{%22c%22:111}")
        Process.Start(jizda)
    End Sub

    Private Sub ZobrazJizduMapyCz(odkud As clsAdresa, kam As clsAdresa, autem As Boolean)
        Dim validace = clsAdresyValidace.GetSingleton()
        Dim gpsOdkud = validace.FindGPS(odkud.mesto, odkud.UlicePlusCisla, odkud.psc)
        Dim gpsKam = validace.FindGPS(kam.mesto, kam.UlicePlusCisla, kam.psc)
        ' Mapy.cz routes need coordinates for both ends, so there is no text fallback here.
        If gpsOdkud Is Nothing Then
            ChyboveHlaseni("Nemohu adrese ODKUD přiřadit GPS pozici, která je nutná pro zobrazení trasy.")
            Exit Sub
        End If
        Dim urlOdkud As String = gpsOdkud.GetGoogleCoord
        If gpsKam Is Nothing Then
            ChyboveHlaseni("Nemohu adrese KAM přiřadit GPS pozici, která je nutná pro zobrazení trasy.")
            Exit Sub
        End If
        Dim urlKam As String = gpsKam.GetGoogleCoord
        Dim coorString = CoordsToString({gpsOdkud, gpsKam})
        Dim jizda As String = String.Format("https://mapy.cz/?planovani-trasy&rc={0}&rs=coor&rs=coor&ri=&ri=&mrp={1}", coorString, "{%22c%22:111}")
        Process.Start(jizda)
    End Sub

    Private Sub ZobrazTrasuMapyCz(adresy As List(Of clsAdresa), autem As Boolean)
        Dim validace = clsAdresyValidace.GetSingleton()
        If adresy.Count < 2 Then
            MsgBox("Trasa s těmito parametry má málo cílových bodů.")
            Exit Sub
        End If
        If adresy.Count > 25 Then
            InformacniHlaseni("Trasa má mnoho cílových bodů. Maximální počet je 25. Při větším počtu nebude pravděpodobně trasa zobrazena.")
        End If
        Dim gpsVse As New List(Of GPS)
        If adresy.Count > 0 Then
            For Each adr As clsAdresa In adresy
                ' One address without a GPS position aborts the whole route after an error that
                ' names it through its string form.
                Dim gps = validace.FindGPS(adr.mesto, adr.UlicePlusCisla, adr.psc)
                If gps Is Nothing Then
                    ChyboveHlaseni($"Adrese {adr} nemohu přiřadit GPS pozici, která je nutná pro zobrazení trasy.")
                    Exit Sub
                Else
                    gpsVse.Add(gps)
                End If
            Next
        End If
        Dim coorString = CoordsToString(gpsVse.ToArray())
        Dim jizda As String
        If gpsVse.Count = 0 Then
            jizda = String.Format("https://mapy.cz/?planovani-trasy&rc={0}&rs=coor&rs=coor&ri=&ri=&mrp={1}", coorString, "{%22c%22:111}")
        Else
            jizda = MapyCzURLBuilder(gpsVse)
        End If
        Process.Start(jizda)
    End Sub

    Private Sub ZobrazTrasuMapyCz(gpsPozice As List(Of GPS), autem As Boolean)
        If gpsPozice.Count < 2 Then
            InformacniHlaseni("Trasa s těmito parametry má málo cílových bodů.")
            Exit Sub
        End If
        Dim coorString = CoordsToString(gpsPozice.ToArray())
        Dim jizda As String
        If gpsPozice.Count = 0 Then
            jizda = String.Format("https://mapy.cz/?planovani-trasy&rc={0}&rs=coor&rs=coor&ri=&ri=&mrp={1}", coorString, "{%22c%22:111}")
        Else
            jizda = MapyCzURLBuilder(gpsPozice)
        End If
        Process.Start(jizda)
    End Sub

    ''' <summary>
    ''' Puts all points into a single rc, then writes one rs, ri and mrp entry per point in list
    ''' order, so three points give three of each.
    ''' </summary>
    Private Function MapyCzURLBuilder(ByVal paramWaypoints As List(Of GPS)) As String
        Dim strURLMapyString$ = "https://mapy.cz/?planovani-trasy"

        Dim coorString = CoordsToString(paramWaypoints.ToArray)
        strURLMapyString &= "&rc=" & coorString

        'rs=coor&rs=coor ... Dojezdová vzdálenost
        For Each wp In paramWaypoints
            strURLMapyString &= "&rs=coor"
        Next

        'ri=&ri= ... Intervaly
        For Each wp In paramWaypoints
            strURLMapyString &= "&ri="
        Next

        'mrp={"c":111}&mrp={"c":111}' ... Mapa začíná v bodu
        For Each wp In paramWaypoints
            strURLMapyString &= "&mrp={%22c%22:111}"
        Next

        Return strURLMapyString
    End Function

    Private Function CoordsToString(souradnice As GPS()) As String
        ' Both start at 0, so the first point's delta equals its full scaled value, which takes
        ' the long form unless it is below 32768.
        Dim lastLng As Integer = 0
        Dim lastLat As Integer = 0
        Dim strRes As String = ""

        For Each s As GPS In souradnice
            ' Maps longitude -180..180 onto 0..2^28. For example, LNG 0 gives 180 × 268435456 /
            ' 360 = 134217728; the Double result is converted to Integer on assignment.
            Dim tlng As Integer = (s.LNG + 180.0) * (1 << 28) / 360.0
            ' Latitude -90..90 is scaled onto the same 0..2^28 range, so LAT 0 also gives
            ' 134217728.
            Dim tlat As Integer = (s.LAT + 90.0) * (1 << 28) / 180.0
            ' Every point after the first is stored as its difference from the previous point, so
            ' points close together get short encodings.
            Dim dlng As Integer = tlng - lastLng
            Dim dlat As Integer = tlat - lastLat

            ' Longitude is written before latitude for every point.
            strRes &= SerializeNumber(dlng, tlng)
            strRes &= SerializeNumber(dlat, tlat)
            lastLng = tlng
            lastLat = tlat
        Next

        Return strRes
    End Function

    ''' <summary>
    ''' Picks one of three forms by the size of delta. The index of the first character tells them
    ''' apart: 0–31 starts the two-character form, 32–47 the three-character form and 48–63 the
    ''' five-character form.
    ''' </summary>
    Private Function SerializeNumber(delta As Integer, orig As Integer) As String
        Dim strRes As String = ""
        If delta >= -1024 And delta < 1024 Then
            ' delta is shifted into 0..2047. For example, delta 0 gives 1024, so the indices are
            ' 1024>>6 = 16 and 1024 And 63 = 0.
            strRes &= alphabet((delta + 1024) >> 6)
            strRes &= alphabet((delta + 1024) And 63)
        ElseIf delta >= -32768 And delta < 32768 Then
            ' delta + 32768 fits in 16 bits, and bit 17 marks this form. For example, delta 2000
            ' gives 131072 Or 34768 = 165840, with indices 40, 31 and 16.
            Dim ndelta As Integer = (1 << 17) Or (delta + (1 << 15))
            strRes &= alphabet((ndelta >> 12) And 63)
            strRes &= alphabet((ndelta >> 6) And 63)
            strRes &= alphabet(ndelta And 63)
        Else
            ' The long form stores orig, the absolute scaled value, not the delta. Bits 28 and 29
            ' push the first index to 48 or above, and each of the five characters carries six
            ' bits.
            Dim ndelta As Integer = (3 << 28) Or (orig + ((1 << 28) - 1))
            strRes &= alphabet((ndelta >> 24) And 63)
            strRes &= alphabet((ndelta >> 18) And 63)
            strRes &= alphabet((ndelta >> 12) And 63)
            strRes &= alphabet((ndelta >> 6) And 63)
            strRes &= alphabet(ndelta And 63)
        End If
        Return strRes
    End Function

    Private Sub ZobrazAdresuOpenStreet(gps As GPS)
        Dim enUs As Globalization.CultureInfo = New Globalization.CultureInfo("en-GB")
        ' {1} is the latitude and {0} the longitude; 16 in the fragment is the zoom level of the
        ' view.
        Process.Start(String.Format(enUs, "https://www.openstreetmap.org/?mlat={1}&mlon={0}#map=16/{1}/{0}", gps.LNG, gps.LAT))
    End Sub

    Private Sub ZobrazJizduOpenStreet(ByVal odkud As GPS, ByVal kam As GPS, autem As Boolean)
        Dim enUs As Globalization.CultureInfo = New Globalization.CultureInfo("en-GB")
        ' Each end is written latitude,longitude and the ends are separated by ';'. The engine
        ' name ends in car or foot, from TravelModeOSM.
        Dim jizda As String = String.Format(enUs, "https://www.openstreetmap.org/directions?engine=fossgis_osrm_{4}&route={0},{1};{2},{3}", odkud.LAT, odkud.LNG, kam.LAT, kam.LNG, TravelModeOSM(autem))
        Process.Start(jizda)
    End Sub

    Private Sub ZobrazJizduOpenStreet(odkud As clsAdresa, kam As clsAdresa, autem As Boolean)
        Dim validace = clsAdresyValidace.GetSingleton()
        Dim gpsOdkud = validace.FindGPS(odkud.mesto, odkud.UlicePlusCisla, odkud.psc)
        Dim gpsKam = validace.FindGPS(kam.mesto, kam.UlicePlusCisla, kam.psc)
        If gpsOdkud Is Nothing Then
            ChyboveHlaseni("Nemohu adrese ODKUD přiřadit GPS pozici, která je nutná pro zobrazení trasy.")
            Exit Sub
        End If
        Dim urlOdkud As String = gpsOdkud.GetGoogleCoord
        If gpsKam Is Nothing Then
            ChyboveHlaseni("Nemohu adrese KAM přiřadit GPS pozici, která je nutná pro zobrazení trasy.")
            Exit Sub
        End If
        Dim urlKam As String = gpsKam.GetGoogleCoord
        ' GetGoogleCoord strings go into route unchanged, one on each side of ';'.
        Dim jizda As String = String.Format("https://www.openstreetmap.org/directions?engine=fossgis_osrm_{2}&route={0};{1}", urlOdkud, urlKam, TravelModeOSM(autem))
        Process.Start(jizda)
    End Sub

    ''' <summary>
    ''' Suffixes for the fossgis_osrm engine names in the OpenStreetMap directions URL.
    ''' </summary>
    Private Function TravelModeOSM(autem As Boolean) As String
        Return If(autem,
            "car",
            "foot"
        )
    End Function

    Private Function AdresaUrlFormat(adresa As clsAdresa, Optional showCZ As Boolean = True, Optional showPSC As Boolean = True) As String
        Dim vstup As String
        Dim showCZreal As String = If(showCZ,
            ",Česká republika",
            ""
        )
        ' A psc of 0 means there is no postal code to show. For example, ulice "A", mesto "B" and
        ' psc 12345 give "A,12345 B,Česká republika" before urlencode20, while psc 0 gives
        ' "A,B,Česká republika".
        If adresa.psc = 0 Then
            vstup = urlencode20(String.Format("{0},{1}{2}", adresa.ulice, adresa.mesto, showCZreal))
        Else
            If showPSC Then
                vstup = urlencode20(String.Format("{0},{1} {2}{3}", adresa.ulice, adresa.psc, adresa.mesto, showCZreal))
            Else
                vstup = urlencode20(String.Format("{0},{1}{2}", adresa.ulice, adresa.mesto, showCZreal))
            End If
        End If
        Return vstup
    End Function

    Private Function DestAdresyUrlFormat(adresy As List(Of clsAdresa)) As String
        ' Longer lists get shorter entries. Under 10 addresses keep the country and under 20 keep
        ' the postal code, so 15 addresses get postal codes but no country.
        Dim showCZ As Boolean = (adresy.Count < 10)
        Dim showPSC As Boolean = (adresy.Count < 20)
        Dim href = New List(Of String)
        For Each adr As clsAdresa In adresy
            href.Add(AdresaUrlFormat(adr, showCZ, showPSC))
        Next
        ' Entries are joined by an encoded space and "to:"; two entries give "A%20to:B".
        Return Join(href.ToArray, "%20to:")
    End Function

End Class

''' <summary>
''' Trasa z bodu A do bodu B
''' </summary>
''' <remarks></remarks>
Public Class Trasa
    ''' <summary>
    ''' Both values are fixed at construction, and every getter rounds up with Math.Ceiling.
    ''' </summary>
    Private vzdalenost As Decimal
    Private trvani As Decimal

    Public ReadOnly Property GetMetry As Integer
        Get
            Return Math.Ceiling(vzdalenost)
        End Get
    End Property

    Public ReadOnly Property GetKilometry As Integer
        Get
            ' vzdalenost 1500.2 gives GetMetry 1501 and GetKilometry 2; any part of a thousand
            ' counts as a whole one.
            Return Math.Ceiling(vzdalenost / 1000)
        End Get
    End Property

    Public ReadOnly Property GetMinuty As Integer
        Get
            ' trvani 61 gives GetMinuty 2 and GetSekundy 61.
            Return Math.Ceiling(trvani / 60)
        End Get
    End Property

    Public ReadOnly Property GetSekundy As Integer
        Get
            Return Math.Ceiling(trvani)
        End Get
    End Property

    Public ReadOnly Property IsBlank As Boolean
        Get
            ' True only when both values are exactly zero, as the parameterless constructor leaves
            ' them.
            Return vzdalenost = 0 And trvani = 0
        End Get
    End Property

    Public Sub New()
        vzdalenost = 0.0D
        trvani = 0.0D
    End Sub

    Public Sub New(vzdalenost As Decimal, trvani As Decimal)
        Me.vzdalenost = vzdalenost
        Me.trvani = trvani
    End Sub

End Class

Public Class NullableCombo
    Inherits ComboBox

    ''' <summary>
    ''' Runs on every mouse-up but shows the menu only for the right button; a new menu and item are
    ''' built each time.
    ''' </summary>
    Public Sub ShowComboPopupMenu(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp
        Dim menu As New ContextMenu()
        Dim menuitem1 As New MenuItem()

        If e.Button = Windows.Forms.MouseButtons.Right Then
            menuitem1.Text = "&Vynulovat"
            menuitem1.Tag = sender 'lze si osedit vítka bez globální promře :-)
            menu.MenuItems.Add(menuitem1)
            AddHandler menuitem1.Click, AddressOf menuitem1_Click
            menu.Show(sender, New Point(e.X, e.Y))
        End If
    End Sub

    Public Sub menuitem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' sender is the menu item, and its Tag returns the combo stored by ShowComboPopupMenu;
        ' this member access is late-bound.
        Dim combo As ComboBox = sender.tag
        ' -1 leaves the combo with no selected item.
        combo.SelectedIndex = -1
        combo.SelectedIndex = -1 '- tohle dvakrát uvnitř kodu musí být
    End Sub
End Class

Public Class FirstCapitalTextBox
    Inherits TextBox

    Private Sub FirstCapitalTextBox_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        ' Setting Text moves the caret to the start, so its position is saved here and restored
        ' afterwards, letting typing continue in place.
        Dim selind = SelectionStart
        Me.Text = PrvniVelke(Me.Text)
        SelectionStart = selind
    End Sub

    ''' <summary>
    ''' Only the first character is upper-cased and the rest is kept, so "praha" gives "Praha".
    ''' Nothing compares equal to "" in Visual Basic, so it also returns "".
    ''' </summary>
    Public Function PrvniVelke(ByVal Obsah As String) As String
        If Obsah = "" Then
            PrvniVelke = ""
        Else
            PrvniVelke = UCase(Obsah.Substring(0, 1)) + Obsah.Substring(1)
        End If
    End Function
End Class

Public Class TimeTextBox
    Inherits TextBox
    Private Sub IntegerTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Any non-digit, non-control key, such as a space, letter or period, is entered as ':'
        ' instead; Backspace and other control keys pass through unchanged.
        If Not Char.IsControl(e.KeyChar) And Not Char.IsDigit(e.KeyChar) Then
            e.KeyChar = ":"c
        End If
    End Sub
End Class

Public Class UcetTextBox
    Inherits TextBox
    Private Sub IntegerTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        Dim allowedChars$ = "0123456789-/"
        ' Digits, '-', '/' and control keys are accepted; any other key is swallowed by setting
        ' Handled.
        If Not Char.IsControl(e.KeyChar) And allowedChars.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
    End Sub
End Class
