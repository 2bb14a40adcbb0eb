' Looks up the terrain elevation of a coordinate through the public Open-Elevation API and stores
' it in the Alt of the given clsPoloha, reusing one WebClient with UTF-8 and a browser User-Agent.
Imports Newtonsoft.Json.Linq
Imports System.Net

Public Class clsAdresaAltitude

    Private wc As New WebClient

    Sub New()
        wc.Encoding = Text.Encoding.UTF8
        wc.Headers.Add("User-Agent", "Mozilla/5.0 (Windows NT 6.1; WOW64; rv:55.0) Gecko/20100101 Firefox/55.0")
    End Sub

    Function GetAltitude(poloha As clsPoloha) As clsPoloha
        Dim data As JObject
        Dim sURL As String
        ' The invariant culture keeps decimal points in the coordinates regardless of system
        ' locale.
        sURL = String.Format(System.Globalization.CultureInfo.InvariantCulture, "https://api.open-elevation.com/api/v1/lookup?locations={0},{1}", poloha.Lat, poloha.Lng)
        Dim strJson As String = DownloadFile(sURL)
        ' A failed download returns Nothing. A missing or non-integer elevation is reported and
        ' the position is returned with Alt unchanged.
        If strJson = "" Then Return Nothing
        data = JObject.Parse(strJson)
        Dim alt As Int64
        Try
            alt = data("results")(0)("elevation").Value(Of Int64)
            poloha.Alt = alt
        Catch ex As Exception
            ChyboveHlaseni(ex.Message)
        End Try
        Return poloha
    End Function

    ''' <summary>
    ''' Every download exception is turned into an empty string.
    ''' </summary>
    Private Function DownloadFile(url As String) As String
        Try
            DownloadFile = wc.DownloadString(System.Uri.EscapeUriString(url))
        Catch ex As HttpListenerException  'Asi chyba připojení
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Class
